namespace OWC10 {
    using System.Runtime.InteropServices;
    
    /// <summary>
    /// The members of the FieldListObjectTypeEnum
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("F5B39B36-1480-11D3-8549-00C04FAC67D7")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
    public enum FieldListObjectTypeEnum {
        
        /// <summary>
        /// Dispatch member on OWC10.FieldListObjectTypeEnum
        /// </summary>
        flTables = 1,
        
        /// <summary>
        /// Dispatch member on OWC10.FieldListObjectTypeEnum
        /// </summary>
        flViews = 2,
        
        /// <summary>
        /// Dispatch member on OWC10.FieldListObjectTypeEnum
        /// </summary>
        flStoredProcedures = 4,
        
        /// <summary>
        /// Dispatch member on OWC10.FieldListObjectTypeEnum
        /// </summary>
        flCmdText = 8,
        
        /// <summary>
        /// Dispatch member on OWC10.FieldListObjectTypeEnum
        /// </summary>
        flSchemaDiagrams = 16,
        
        /// <summary>
        /// Dispatch member on OWC10.FieldListObjectTypeEnum
        /// </summary>
        flOLAPCube = 32,
        
        /// <summary>
        /// Dispatch member on OWC10.FieldListObjectTypeEnum
        /// </summary>
        flAll = 63,
    }
    
    /// <summary>
    /// The members of the FieldListRelationshipTypeEnum
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("F5B39B4C-1480-11D3-8549-00C04FAC67D7")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
    public enum FieldListRelationshipTypeEnum {
        
        /// <summary>
        /// Dispatch member on OWC10.FieldListRelationshipTypeEnum
        /// </summary>
        flrelNoRel = 0,
        
        /// <summary>
        /// Dispatch member on OWC10.FieldListRelationshipTypeEnum
        /// </summary>
        flrelOneToMany = 1,
        
        /// <summary>
        /// Dispatch member on OWC10.FieldListRelationshipTypeEnum
        /// </summary>
        flrelManyToOne = 2,
        
        /// <summary>
        /// Dispatch member on OWC10.FieldListRelationshipTypeEnum
        /// </summary>
        flrelOneToOnePrimaryPrimary = 4,
        
        /// <summary>
        /// Dispatch member on OWC10.FieldListRelationshipTypeEnum
        /// </summary>
        flrelOneToOnePrimaryForeign = 8,
        
        /// <summary>
        /// Dispatch member on OWC10.FieldListRelationshipTypeEnum
        /// </summary>
        flrelUniqueConstraint = 16,
        
        /// <summary>
        /// Dispatch member on OWC10.FieldListRelationshipTypeEnum
        /// </summary>
        flrelUniqueIndex = 32,
    }
    
    /// <summary>
    /// The members of the FieldListSelectRestriction
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
    public enum FieldListSelectRestriction {
        
        /// <summary>
        /// Dispatch member on OWC10.FieldListSelectRestriction
        /// </summary>
        flSRNone = 0,
        
        /// <summary>
        /// Dispatch member on OWC10.FieldListSelectRestriction
        /// </summary>
        flSRParent = 1,
        
        /// <summary>
        /// Dispatch member on OWC10.FieldListSelectRestriction
        /// </summary>
        flSRParentAndType = 2,
    }
}
