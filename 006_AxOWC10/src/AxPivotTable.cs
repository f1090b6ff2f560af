/*
 * Hosts the pivot table ActiveX control in Windows Forms through AxHost and exposes its COM
 * interface as .NET properties, methods and events. AttachInterfaces stores the hosted object in
 * ocx as OWC10.IPivotControl. Every public method, and every property except DataSource, throws
 * InvalidActiveXStateException while ocx is null and otherwise forwards straight to ocx.
 * CreateSink hooks an AxPivotTableEventMulticaster to the control's IPivotControlEvents connection
 * point, and DetachSink releases it. Each public event keeps its own delegate list, which an
 * internal RaiseOn method invokes. DataSource is cached in axDataSource and applied again in
 * OnInPlaceActive, so it can be set before the control is live.
 */
namespace AxOWC10 {

    /// <summary>
    /// DesignTimeVisible(true) lets the designer show this component. The ClsidAttribute carries
    /// the same class id string that the constructor hands to AxHost, so keep the two in step if
    /// either changes.
    /// </summary>
    [System.ComponentModel.DesignTimeVisibleAttribute(true)]
    [System.Windows.Forms.AxHost.ClsidAttribute("{0002e552-0000-0000-c000-000000000046}")]
    public class AxPivotTable : System.Windows.Forms.AxHost {
        
        /// <summary>
        /// Typed COM interface of the hosted control. It is null until AttachInterfaces succeeds,
        /// and it stays at its earlier value if the cast there throws. Every forwarding member
        /// reads it first and refuses to run while it is null.
        /// </summary>
        private OWC10.IPivotControl ocx;
        
        /// <summary>
        /// Event sink object built in CreateSink with a reference back to this control. It is held
        /// in a field next to the cookie that connects it, so both live as long as this control
        /// does.
        /// </summary>
        private AxPivotTableEventMulticaster eventMulticaster;
        
        /// <summary>
        /// Connection returned when the sink is attached to the control's IPivotControlEvents
        /// connection point. DetachSink calls Disconnect on it. It is only assigned if CreateSink
        /// gets that far without an exception.
        /// </summary>
        private System.Windows.Forms.AxHost.ConnectionPointCookie cookie;

        /// <summary>
        /// Local copy of the DataSource value, which is the only property state this wrapper keeps
        /// itself. The DataSource setter writes it, the DataSource getter returns it, and
        /// OnInPlaceActive pushes it into the control once the control is active.
        /// </summary>
        private msdatasrc.DataSource axDataSource;
        
        /// <summary>
        /// Passes the CLSID string to AxHost, which creates the COM object from it. No member of
        /// this class is usable until the base class later calls AttachInterfaces and ocx is filled
        /// in.
        /// </summary>
        public AxPivotTable() : 
                base("0002e552-0000-0000-c000-000000000046") {
        }

        /// <summary>
        /// The DispId ties this property to the control's dispatch member. Hidden stops the
        /// designer from writing code for it, and Browsable(false) keeps it out of the property
        /// grid. The property is read-only, so the view object can only be obtained, not replaced.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.ComponentModel.BrowsableAttribute(false)]
        public virtual OWC10.PivotView ActiveView {
            get {
                // Every wrapper repeats this guard: with no attached control there is nothing to
                // forward to, so it throws InvalidActiveXStateException carrying the member name
                // and PropertyGet. Callers therefore get that exception rather than a
                // NullReferenceException when they read too early or after a failed attach.
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ActiveView", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ActiveView;
            }
        }
        
        /// <summary>
        /// Typed as object, so any value read or written passes through without conversion. It is
        /// Hidden from designer serialization but not marked Browsable(false), so it can appear in
        /// the property grid while a value set there is not saved into designer code.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(6031)]
        public virtual object Selection {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Selection", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Selection;
            }
            set {
                // The setter guard mirrors the getter's but reports PropertySet, so the exception
                // tells whether a read or a write was attempted before the control was attached.
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Selection", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Selection = value;
            }
        }
        
        /// <summary>
        /// Bindable(Yes) offers this property as a binding target in the designer. The string goes
        /// to the control unchanged: null or empty values are not checked here, and whatever the
        /// control does with them is its own behaviour.
        /// </summary>
        [System.ComponentModel.BindableAttribute(System.ComponentModel.BindableSupport.Yes)]
        [System.Runtime.InteropServices.DispIdAttribute(6000)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string DataMember {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DataMember", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.DataMember;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DataMember", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.DataMember = value;
            }
        }
        
        /// <summary>
        /// Read-only and hidden from both the property grid and designer serialization. Each read
        /// fetches the object from the control again, because nothing is cached on the wrapper
        /// side.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(6048)]
        [System.ComponentModel.BrowsableAttribute(false)]
        public virtual OWC10.PivotData ActiveData {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ActiveData", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ActiveData;
            }
        }
        
        /// <summary>
        /// Read-only string that comes straight from the control. It is not derived from
        /// MajorVersion, MinorVersion or BuildNumber in this class, so it is not combined with or
        /// parsed into them here.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743814)]
        public virtual string Version {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Version", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Version;
            }
        }
        
        /// <summary>
        /// Read-only boolean with no setter, so assigning it does not compile. Each read goes to
        /// the control through ocx.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743815)]
        public virtual bool HasDetails {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("HasDetails", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.HasDetails;
            }
        }
        
        /// <summary>
        /// A read-write boolean that is Bindable. Setting it forwards at once to the control, and
        /// nothing is stored on the wrapper side, so the getter always reflects the control's
        /// current value, not the last value written.
        /// </summary>
        [System.ComponentModel.BindableAttribute(System.ComponentModel.BindableSupport.Yes)]
        [System.Runtime.InteropServices.DispIdAttribute(6008)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool DisplayToolbar {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisplayToolbar", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.DisplayToolbar;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisplayToolbar", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.DisplayToolbar = value;
            }
        }
        
        /// <summary>
        /// Same bindable read-write pattern as DisplayToolbar. The value goes straight to ocx, and
        /// there is no change notification from this wrapper when it is set.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6009)]
        [System.ComponentModel.BindableAttribute(System.ComponentModel.BindableSupport.Yes)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool AllowGrouping {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AllowGrouping", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.AllowGrouping;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AllowGrouping", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.AllowGrouping = value;
            }
        }
        
        /// <summary>
        /// A bindable read-write boolean forwarded to ocx. Reading it before the control is
        /// attached throws InvalidActiveXStateException rather than returning false.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6010)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.ComponentModel.BindableAttribute(System.ComponentModel.BindableSupport.Yes)]
        public virtual bool AllowFiltering {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AllowFiltering", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.AllowFiltering;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AllowFiltering", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.AllowFiltering = value;
            }
        }
        
        /// <summary>
        /// A bindable read-write boolean. It is a separate property from the read-only HasDetails
        /// above, and this class does not link the two.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6011)]
        [System.ComponentModel.BindableAttribute(System.ComponentModel.BindableSupport.Yes)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool AllowDetails {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AllowDetails", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.AllowDetails;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AllowDetails", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.AllowDetails = value;
            }
        }
        
        /// <summary>
        /// A bindable read-write boolean. It is distinct from DisplayPropertyToolbox further down,
        /// which has its own DispId and is also forwarded on its own.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.ComponentModel.BindableAttribute(System.ComponentModel.BindableSupport.Yes)]
        [System.Runtime.InteropServices.DispIdAttribute(6012)]
        public virtual bool AllowPropertyToolbox {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AllowPropertyToolbox", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.AllowPropertyToolbox;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AllowPropertyToolbox", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.AllowPropertyToolbox = value;
            }
        }
        
        /// <summary>
        /// A bindable read-write boolean forwarded to ocx without any local state.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6027)]
        [System.ComponentModel.BindableAttribute(System.ComponentModel.BindableSupport.Yes)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool AllowCustomOrdering {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AllowCustomOrdering", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.AllowCustomOrdering;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AllowCustomOrdering", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.AllowCustomOrdering = value;
            }
        }
        
        /// <summary>
        /// A bindable read-write boolean. Nothing in this wrapper resizes the host control when it
        /// changes; any effect comes from the ActiveX control itself.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(6013)]
        [System.ComponentModel.BindableAttribute(System.ComponentModel.BindableSupport.Yes)]
        public virtual bool AutoFit {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AutoFit", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.AutoFit;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AutoFit", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.AutoFit = value;
            }
        }
        
        /// <summary>
        /// The only property that does not throw while ocx is null. It carries no Hidden attribute,
        /// unlike most of its neighbours. Example: setting it to ds before the control is attached
        /// stores ds in axDataSource and stops there; the getter already returns ds, and
        /// OnInPlaceActive later assigns ds to ocx.DataSource.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6037)]
        public virtual msdatasrc.DataSource DataSource {
            get {
                // Returns the cached field, never the control's own DataSource, so a change made
                // through DataSourceEx or inside the control does not show up here.
                return axDataSource;
            }
            set {
                // The value is stored before any forwarding, so even when forwarding is skipped, a
                // later OnInPlaceActive still applies it.
                axDataSource = value;
                // Forwards only when a control is attached and AxHost's PropsValid reports that
                // properties can be set now; otherwise the value waits in axDataSource. A null
                // value is forwarded here too, but OnInPlaceActive skips a null cached value.
                if ((ocx != null) && this.PropsValid()) {
                    ocx.DataSource = value;
                }
            }
        }
        
        /// <summary>
        /// Named with the Ctl prefix because Control already has BackColor. This one is typed
        /// object and reads and writes the ActiveX control's own back colour through ocx; it does
        /// not touch the host's System.Drawing.Color property.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(6014)]
        [System.ComponentModel.BindableAttribute(System.ComponentModel.BindableSupport.Yes)]
        public virtual object CtlBackColor {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CtlBackColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.BackColor;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CtlBackColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.BackColor = value;
            }
        }
        
        /// <summary>
        /// A bindable read-write boolean passed through to ocx with no local copy.
        /// </summary>
        [System.ComponentModel.BindableAttribute(System.ComponentModel.BindableSupport.Yes)]
        [System.Runtime.InteropServices.DispIdAttribute(6015)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool DisplayExpandIndicator {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisplayExpandIndicator", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.DisplayExpandIndicator;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisplayExpandIndicator", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.DisplayExpandIndicator = value;
            }
        }
        
        /// <summary>
        /// Control already defines RightToLeft as an enum, so this boolean version is named
        /// CtlRightToLeft and maps to the control's own RightToLeft through ocx.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6016)]
        [System.ComponentModel.BindableAttribute(System.ComponentModel.BindableSupport.Yes)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool CtlRightToLeft {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CtlRightToLeft", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.RightToLeft;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CtlRightToLeft", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.RightToLeft = value;
            }
        }
        
        /// <summary>
        /// An int passed to the control unchanged: the wrapper checks neither range nor sign, so
        /// any rejection of a negative or oversized value comes from the control.
        /// </summary>
        [System.ComponentModel.BindableAttribute(System.ComponentModel.BindableSupport.Yes)]
        [System.Runtime.InteropServices.DispIdAttribute(6017)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual int MaxWidth {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MaxWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.MaxWidth;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MaxWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.MaxWidth = value;
            }
        }
        
        /// <summary>
        /// Same as MaxWidth: the int goes to ocx.MaxHeight without validation, and reads return
        /// whatever the control holds.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6018)]
        [System.ComponentModel.BindableAttribute(System.ComponentModel.BindableSupport.Yes)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual int MaxHeight {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MaxHeight", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.MaxHeight;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MaxHeight", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.MaxHeight = value;
            }
        }
        
        /// <summary>
        /// Control already has Width, so this one is named CtlWidth. It reads and writes the
        /// ActiveX control's Width through ocx, separately from the host window's WinForms size.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743844)]
        public virtual int CtlWidth {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CtlWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Width;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CtlWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Width = value;
            }
        }
        
        /// <summary>
        /// Counterpart of CtlWidth for Height: it goes to ocx.Height, not to the WinForms Height of
        /// the host.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743846)]
        public virtual int CtlHeight {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CtlHeight", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Height;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CtlHeight", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Height = value;
            }
        }
        
        /// <summary>
        /// The whole string is passed in and out in one call, with no streaming or size limit on
        /// this side. Browsable(false) keeps a possibly large value out of the property grid.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6002)]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string XMLData {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XMLData", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.XMLData;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XMLData", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.XMLData = value;
            }
        }
        
        /// <summary>
        /// A bindable read-write boolean with its own DispId, separate from AllowPropertyToolbox.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4002)]
        [System.ComponentModel.BindableAttribute(System.ComponentModel.BindableSupport.Yes)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool DisplayPropertyToolbox {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisplayPropertyToolbox", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.DisplayPropertyToolbox;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisplayPropertyToolbox", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.DisplayPropertyToolbox = value;
            }
        }
        
        /// <summary>
        /// A bindable read-write boolean forwarded straight to ocx.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4001)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.ComponentModel.BindableAttribute(System.ComponentModel.BindableSupport.Yes)]
        public virtual bool DisplayFieldList {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisplayFieldList", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.DisplayFieldList;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisplayFieldList", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.DisplayFieldList = value;
            }
        }
        
        /// <summary>
        /// Read-only and typed object. The returned object comes from the control as is; this
        /// wrapper does not type or cache it.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743855)]
        [System.ComponentModel.BrowsableAttribute(false)]
        public virtual object Constants {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Constants", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Constants;
            }
        }
        
        /// <summary>
        /// MajorVersion is an int while MinorVersion and BuildNumber below are strings, so
        /// comparing versions needs a conversion by the caller; none is done here.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743856)]
        public virtual int MajorVersion {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MajorVersion", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.MajorVersion;
            }
        }
        
        /// <summary>
        /// Read-only string taken directly from the control; it is not parsed into a number here.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743857)]
        public virtual string MinorVersion {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MinorVersion", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.MinorVersion;
            }
        }
        
        /// <summary>
        /// Read-only string taken directly from the control, with the same guard as the other
        /// version members.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743858)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string BuildNumber {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("BuildNumber", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.BuildNumber;
            }
        }
        
        /// <summary>
        /// Read-write string forwarded to the control. It is not marked Bindable, and it is not
        /// kept on the wrapper side.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6038)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string ConnectionString {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ConnectionString", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ConnectionString;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ConnectionString", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ConnectionString = value;
            }
        }
        
        /// <summary>
        /// A bindable read-write string. Like ConnectionString it goes straight to the control, and
        /// this wrapper does not order or combine the two.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.ComponentModel.BindableAttribute(System.ComponentModel.BindableSupport.Yes)]
        [System.Runtime.InteropServices.DispIdAttribute(6036)]
        public virtual string CommandText {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CommandText", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.CommandText;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CommandText", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.CommandText = value;
            }
        }
        
        /// <summary>
        /// Read-only enum value returned from the control; the enum type comes from the OWC10
        /// interop types.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743864)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual OWC10.ProviderType ProviderType {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ProviderType", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ProviderType;
            }
        }
        
        /// <summary>
        /// Control already has Parent, so this is named CtlParent. It returns the ActiveX control's
        /// own Parent as an object, which is not the WinForms parent control.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743865)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual object CtlParent {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CtlParent", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Parent;
            }
        }
        
        /// <summary>
        /// A read-write enum property hidden from the property grid. Values outside the enum's
        /// named members are not filtered by this wrapper.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743866)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.ComponentModel.BrowsableAttribute(false)]
        public virtual OWC10.PivotTableMemberExpandEnum MemberExpand {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MemberExpand", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.MemberExpand;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MemberExpand", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.MemberExpand = value;
            }
        }
        
        /// <summary>
        /// Exposes an ADODB.Connection object both ways. The wrapper neither opens nor closes it
        /// nor takes ownership; it only hands the reference across.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743869)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.ComponentModel.BrowsableAttribute(false)]
        public virtual ADODB.Connection Connection {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Connection", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Connection;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Connection", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Connection = value;
            }
        }
        
        /// <summary>
        /// Read-only string, one of the version-related values, returned unchanged from the
        /// control.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743872)]
        public virtual string RevisionNumber {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("RevisionNumber", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.RevisionNumber;
            }
        }
        
        /// <summary>
        /// A bindable read-write boolean forwarded directly to ocx.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.ComponentModel.BindableAttribute(System.ComponentModel.BindableSupport.Yes)]
        [System.Runtime.InteropServices.DispIdAttribute(6025)]
        public virtual bool DisplayAlerts {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisplayAlerts", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.DisplayAlerts;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisplayAlerts", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.DisplayAlerts = value;
            }
        }
        
        /// <summary>
        /// Read-only and typed object. Whatever collection or array the control returns is passed
        /// back without conversion.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743875)]
        public virtual object DataMemberStrings {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DataMemberStrings", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.DataMemberStrings;
            }
        }
        
        /// <summary>
        /// A read-write property for an OWC10.PivotClassFactory object, handed across in both
        /// directions with no checks.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743876)]
        [System.ComponentModel.BrowsableAttribute(false)]
        public virtual OWC10.PivotClassFactory ClassFactory {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ClassFactory", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ClassFactory;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ClassFactory", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ClassFactory = value;
            }
        }
        
        /// <summary>
        /// Control already defines a writable Left, so this is named CtlLeft. It is read-only and
        /// returns the ActiveX control's own Left through ocx.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743878)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual int CtlLeft {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CtlLeft", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Left;
            }
        }
        
        /// <summary>
        /// Like CtlLeft: a read-only view of the control's Top, kept apart from the host's writable
        /// Top.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743879)]
        public virtual int CtlTop {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CtlTop", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Top;
            }
        }
        
        /// <summary>
        /// ComAliasName marks the COM type as an alias for System.Int32, so the window handle comes
        /// back as a 32-bit int, not an IntPtr. It needs no Ctl prefix because Control has Handle,
        /// not Hwnd.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.Runtime.InteropServices.ComAliasNameAttribute("System.Int32")]
        [System.Runtime.InteropServices.DispIdAttribute(1610743880)]
        public virtual int Hwnd {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Hwnd", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Hwnd;
            }
        }
        
        /// <summary>
        /// A read-write object property. Both directions pass the reference through untouched.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743883)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual object ActiveObject {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ActiveObject", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ActiveObject;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ActiveObject", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ActiveObject = value;
            }
        }
        
        /// <summary>
        /// Read-only and returns the control's OWC10.OCCommands object. Each read asks the control
        /// again.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743885)]
        [System.ComponentModel.BrowsableAttribute(false)]
        public virtual OWC10.OCCommands Commands {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Commands", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Commands;
            }
        }
        
        /// <summary>
        /// Read-only boolean from the control. It is a separate value from any design-mode flag on
        /// the WinForms side.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743888)]
        public virtual bool UserMode {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("UserMode", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.UserMode;
            }
        }
        
        /// <summary>
        /// A read-write string hidden from the property grid and forwarded to ocx.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6040)]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string DataMemberCaption {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DataMemberCaption", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.DataMemberCaption;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DataMemberCaption", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.DataMemberCaption = value;
            }
        }
        
        /// <summary>
        /// Unlike DataSource, this goes straight to the control: it is not cached in axDataSource,
        /// not deferred, and not applied again in OnInPlaceActive, so setting it before the control
        /// is attached throws.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743892)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.ComponentModel.BrowsableAttribute(false)]
        public virtual object DataSourceEx {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DataSourceEx", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.DataSourceEx;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DataSourceEx", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.DataSourceEx = value;
            }
        }
        
        /// <summary>
        /// The flag is read and written on the control, so clearing it here changes the control's
        /// own state, not a wrapper copy.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6047)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool IsDirty {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("IsDirty", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.IsDirty;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("IsDirty", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.IsDirty = value;
            }
        }
        
        /// <summary>
        /// A read-write string forwarded to ocx and hidden from the property grid.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6041)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.ComponentModel.BrowsableAttribute(false)]
        public virtual string CubeProvider {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CubeProvider", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.CubeProvider;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CubeProvider", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.CubeProvider = value;
            }
        }
        
        /// <summary>
        /// Read-only string returned from the control. It is not derived from the Selection object
        /// in this class.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743901)]
        public virtual string SelectionType {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SelectionType", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.SelectionType;
            }
        }
        
        /// <summary>
        /// A read-write boolean forwarded to ocx. The BeforeScreenTip event is wired separately
        /// through the event sink, not through this property.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6042)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool DisplayScreenTips {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisplayScreenTips", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.DisplayScreenTips;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisplayScreenTips", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.DisplayScreenTips = value;
            }
        }
        
        /// <summary>
        /// Read-only boolean from the control; there is no setter here.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743904)]
        public virtual bool ViewOnlyMode {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ViewOnlyMode", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ViewOnlyMode;
            }
        }
        
        /// <summary>
        /// A read-write boolean forwarded to ocx. It is not Bindable and not hidden from the
        /// property grid.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6050)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool DisplayDesignTimeUI {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisplayDesignTimeUI", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.DisplayDesignTimeUI;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisplayDesignTimeUI", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.DisplayDesignTimeUI = value;
            }
        }
        
        /// <summary>
        /// Returns an MSComctlLib.Toolbar object from the control. It is read-only, so callers can
        /// use the returned toolbar but cannot replace it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743907)]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual MSComctlLib.Toolbar Toolbar {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Toolbar", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Toolbar;
            }
        }
        
        /// <summary>
        /// Maps to ocx.EditMode under the name CtlEditMode. It is read-only, so StartEdit and
        /// EndEdit are the methods available here that take part in editing.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743908)]
        public virtual OWC10.PivotEditModeEnum CtlEditMode {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CtlEditMode", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.EditMode;
            }
        }
        
        /// <summary>
        /// Read-only string returned whole from the control, like XMLData but without a setter.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743909)]
        public virtual string HTMLData {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("HTMLData", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.HTMLData;
            }
        }
        
        /// <summary>
        /// A read-write string forwarded to ocx. It is distinct from DataSource and DataSourceEx
        /// and is not cached.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743910)]
        public virtual string DataSourceName {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DataSourceName", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.DataSourceName;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DataSourceName", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.DataSourceName = value;
            }
        }
        
        /// <summary>
        /// A read-write boolean hidden from the property grid and forwarded to ocx.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743912)]
        public virtual bool DisplayBranding {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisplayBranding", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.DisplayBranding;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisplayBranding", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.DisplayBranding = value;
            }
        }
        
        /// <summary>
        /// A read-write boolean forwarded to ocx; unlike DisplayBranding it remains visible in the
        /// property grid.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743914)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool DisplayOfficeLogo {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisplayOfficeLogo", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.DisplayOfficeLogo;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisplayOfficeLogo", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.DisplayOfficeLogo = value;
            }
        }
        
        /// <summary>
        /// Each event is backed by a private delegate field like this one. It is null until the
        /// first handler is added and becomes null again when the last handler is removed; its
        /// RaiseOn method checks for that.
        /// </summary>
        private IPivotControlEvents_BeforeScreenTipEventHandler beforeScreenTip;
        
        /// <summary>
        /// Explicit add and remove accessors keep the list in the field above, so the internal
        /// RaiseOn method can invoke that field directly instead of going through a
        /// compiler-generated backing field.
        /// </summary>
        public event IPivotControlEvents_BeforeScreenTipEventHandler BeforeScreenTip {
            add {
                // Delegate.Combine appends to the list. Example: adding h1 then h2 gives [h1, h2],
                // called in that order. Adding the same handler twice makes it run twice.
                // Combining with null returns the other operand unchanged.
                beforeScreenTip = ((IPivotControlEvents_BeforeScreenTipEventHandler)(System.Delegate.Combine(beforeScreenTip, value)));
            }
            remove {
                // Delegate.Remove takes off the last matching occurrence. Example: from [h1, h2,
                // h1], removing h1 leaves [h1, h2]. Removing a handler that was never added leaves
                // the list as it was, and removing the only handler yields null.
                beforeScreenTip = ((IPivotControlEvents_BeforeScreenTipEventHandler)(System.Delegate.Remove(beforeScreenTip, value)));
            }
        }
        
        private IPivotControlEvents_EndEditEventHandler endEditEvent;
        
        /// <summary>
        /// The Event suffix exists because this class already has a method named EndEdit, and a
        /// class cannot declare an event and a method with the same name.
        /// </summary>
        public event IPivotControlEvents_EndEditEventHandler EndEditEvent {
            add {
                endEditEvent = ((IPivotControlEvents_EndEditEventHandler)(System.Delegate.Combine(endEditEvent, value)));
            }
            remove {
                endEditEvent = ((IPivotControlEvents_EndEditEventHandler)(System.Delegate.Remove(endEditEvent, value)));
            }
        }
        
        private IPivotControlEvents_StartEditEventHandler startEditEvent;
        
        /// <summary>
        /// StartEditEvent carries the suffix for the same reason: it would otherwise clash with the
        /// StartEdit method in this class.
        /// </summary>
        public event IPivotControlEvents_StartEditEventHandler StartEditEvent {
            add {
                startEditEvent = ((IPivotControlEvents_StartEditEventHandler)(System.Delegate.Combine(startEditEvent, value)));
            }
            remove {
                startEditEvent = ((IPivotControlEvents_StartEditEventHandler)(System.Delegate.Remove(startEditEvent, value)));
            }
        }
        
        private IPivotControlEvents_BeforeContextMenuEventHandler beforeContextMenu;
        
        /// <summary>
        /// Uses the same Combine/Remove pattern; RaiseOnBeforeContextMenu invokes the list that is
        /// stored here.
        /// </summary>
        public event IPivotControlEvents_BeforeContextMenuEventHandler BeforeContextMenu {
            add {
                beforeContextMenu = ((IPivotControlEvents_BeforeContextMenuEventHandler)(System.Delegate.Combine(beforeContextMenu, value)));
            }
            remove {
                beforeContextMenu = ((IPivotControlEvents_BeforeContextMenuEventHandler)(System.Delegate.Remove(beforeContextMenu, value)));
            }
        }
        
        private IPivotControlEvents_BeforeKeyPressEventHandler beforeKeyPress;
        
        /// <summary>
        /// The Before key events have no suffix because Control defines no BeforeKeyPress,
        /// BeforeKeyUp or BeforeKeyDown members.
        /// </summary>
        public event IPivotControlEvents_BeforeKeyPressEventHandler BeforeKeyPress {
            add {
                beforeKeyPress = ((IPivotControlEvents_BeforeKeyPressEventHandler)(System.Delegate.Combine(beforeKeyPress, value)));
            }
            remove {
                beforeKeyPress = ((IPivotControlEvents_BeforeKeyPressEventHandler)(System.Delegate.Remove(beforeKeyPress, value)));
            }
        }
        
        private IPivotControlEvents_BeforeKeyUpEventHandler beforeKeyUp;
        
        public event IPivotControlEvents_BeforeKeyUpEventHandler BeforeKeyUp {
            add {
                beforeKeyUp = ((IPivotControlEvents_BeforeKeyUpEventHandler)(System.Delegate.Combine(beforeKeyUp, value)));
            }
            remove {
                beforeKeyUp = ((IPivotControlEvents_BeforeKeyUpEventHandler)(System.Delegate.Remove(beforeKeyUp, value)));
            }
        }
        
        private IPivotControlEvents_BeforeKeyDownEventHandler beforeKeyDown;
        
        public event IPivotControlEvents_BeforeKeyDownEventHandler BeforeKeyDown {
            add {
                beforeKeyDown = ((IPivotControlEvents_BeforeKeyDownEventHandler)(System.Delegate.Combine(beforeKeyDown, value)));
            }
            remove {
                beforeKeyDown = ((IPivotControlEvents_BeforeKeyDownEventHandler)(System.Delegate.Remove(beforeKeyDown, value)));
            }
        }
        
        private IPivotControlEvents_KeyPressEventHandler keyPressEvent;
        
        /// <summary>
        /// Control already has a KeyPress event, so the control's version is named KeyPressEvent
        /// and does not hide the WinForms one; the two are separate lists.
        /// </summary>
        public event IPivotControlEvents_KeyPressEventHandler KeyPressEvent {
            add {
                keyPressEvent = ((IPivotControlEvents_KeyPressEventHandler)(System.Delegate.Combine(keyPressEvent, value)));
            }
            remove {
                keyPressEvent = ((IPivotControlEvents_KeyPressEventHandler)(System.Delegate.Remove(keyPressEvent, value)));
            }
        }
        
        private IPivotControlEvents_KeyUpEventHandler keyUpEvent;
        
        /// <summary>
        /// Named KeyUpEvent to stay apart from Control.KeyUp; handlers added here are not called
        /// for WinForms key-up messages.
        /// </summary>
        public event IPivotControlEvents_KeyUpEventHandler KeyUpEvent {
            add {
                keyUpEvent = ((IPivotControlEvents_KeyUpEventHandler)(System.Delegate.Combine(keyUpEvent, value)));
            }
            remove {
                keyUpEvent = ((IPivotControlEvents_KeyUpEventHandler)(System.Delegate.Remove(keyUpEvent, value)));
            }
        }
        
        private IPivotControlEvents_KeyDownEventHandler keyDownEvent;
        
        /// <summary>
        /// Named KeyDownEvent to stay apart from Control.KeyDown; it uses its own delegate field
        /// and its own RaiseOn method.
        /// </summary>
        public event IPivotControlEvents_KeyDownEventHandler KeyDownEvent {
            add {
                keyDownEvent = ((IPivotControlEvents_KeyDownEventHandler)(System.Delegate.Combine(keyDownEvent, value)));
            }
            remove {
                keyDownEvent = ((IPivotControlEvents_KeyDownEventHandler)(System.Delegate.Remove(keyDownEvent, value)));
            }
        }
        
        private IPivotControlEvents_CommandExecuteEventHandler commandExecute;
        
        /// <summary>
        /// A plain add/remove pair over commandExecute. The sibling CommandBeforeExecute event
        /// below keeps its own separate list.
        /// </summary>
        public event IPivotControlEvents_CommandExecuteEventHandler CommandExecute {
            add {
                commandExecute = ((IPivotControlEvents_CommandExecuteEventHandler)(System.Delegate.Combine(commandExecute, value)));
            }
            remove {
                commandExecute = ((IPivotControlEvents_CommandExecuteEventHandler)(System.Delegate.Remove(commandExecute, value)));
            }
        }
        
        private IPivotControlEvents_CommandBeforeExecuteEventHandler commandBeforeExecute;
        
        /// <summary>
        /// Separate from CommandExecute. Each has its own field and its own RaiseOn method, so a
        /// handler has to be added to both to see both.
        /// </summary>
        public event IPivotControlEvents_CommandBeforeExecuteEventHandler CommandBeforeExecute {
            add {
                commandBeforeExecute = ((IPivotControlEvents_CommandBeforeExecuteEventHandler)(System.Delegate.Combine(commandBeforeExecute, value)));
            }
            remove {
                commandBeforeExecute = ((IPivotControlEvents_CommandBeforeExecuteEventHandler)(System.Delegate.Remove(commandBeforeExecute, value)));
            }
        }
        
        private IPivotControlEvents_CommandTipTextEventHandler commandTipText;
        
        /// <summary>
        /// Same accessor pattern over commandTipText, raised only by RaiseOnCommandTipText.
        /// </summary>
        public event IPivotControlEvents_CommandTipTextEventHandler CommandTipText {
            add {
                commandTipText = ((IPivotControlEvents_CommandTipTextEventHandler)(System.Delegate.Combine(commandTipText, value)));
            }
            remove {
                commandTipText = ((IPivotControlEvents_CommandTipTextEventHandler)(System.Delegate.Remove(commandTipText, value)));
            }
        }
        
        private IPivotControlEvents_CommandCheckedEventHandler commandChecked;
        
        /// <summary>
        /// Same accessor pattern over commandChecked, raised only by RaiseOnCommandChecked.
        /// </summary>
        public event IPivotControlEvents_CommandCheckedEventHandler CommandChecked {
            add {
                commandChecked = ((IPivotControlEvents_CommandCheckedEventHandler)(System.Delegate.Combine(commandChecked, value)));
            }
            remove {
                commandChecked = ((IPivotControlEvents_CommandCheckedEventHandler)(System.Delegate.Remove(commandChecked, value)));
            }
        }
        
        private IPivotControlEvents_CommandEnabledEventHandler commandEnabled;
        
        /// <summary>
        /// Same accessor pattern over commandEnabled, raised only by RaiseOnCommandEnabled.
        /// </summary>
        public event IPivotControlEvents_CommandEnabledEventHandler CommandEnabled {
            add {
                commandEnabled = ((IPivotControlEvents_CommandEnabledEventHandler)(System.Delegate.Combine(commandEnabled, value)));
            }
            remove {
                commandEnabled = ((IPivotControlEvents_CommandEnabledEventHandler)(System.Delegate.Remove(commandEnabled, value)));
            }
        }
        
        private System.EventHandler dblClick;
        
        /// <summary>
        /// Needs no suffix because Control names its event DoubleClick, not DblClick. The handler
        /// type is plain System.EventHandler, so handlers receive EventArgs with no extra data.
        /// </summary>
        public event System.EventHandler DblClick {
            add {
                dblClick = ((System.EventHandler)(System.Delegate.Combine(dblClick, value)));
            }
            remove {
                dblClick = ((System.EventHandler)(System.Delegate.Remove(dblClick, value)));
            }
        }
        
        private System.EventHandler clickEvent;
        
        /// <summary>
        /// Named ClickEvent so it does not hide Control.Click. It is a plain EventHandler like
        /// DblClick.
        /// </summary>
        public event System.EventHandler ClickEvent {
            add {
                clickEvent = ((System.EventHandler)(System.Delegate.Combine(clickEvent, value)));
            }
            remove {
                clickEvent = ((System.EventHandler)(System.Delegate.Remove(clickEvent, value)));
            }
        }
        
        private IPivotControlEvents_MouseWheelEventHandler mouseWheelEvent;
        
        /// <summary>
        /// Named MouseWheelEvent to stay apart from Control.MouseWheel. The arguments use the
        /// interop event type, not WinForms MouseEventArgs.
        /// </summary>
        public event IPivotControlEvents_MouseWheelEventHandler MouseWheelEvent {
            add {
                mouseWheelEvent = ((IPivotControlEvents_MouseWheelEventHandler)(System.Delegate.Combine(mouseWheelEvent, value)));
            }
            remove {
                mouseWheelEvent = ((IPivotControlEvents_MouseWheelEventHandler)(System.Delegate.Remove(mouseWheelEvent, value)));
            }
        }
        
        private IPivotControlEvents_MouseUpEventHandler mouseUpEvent;
        
        /// <summary>
        /// Named MouseUpEvent to avoid hiding Control.MouseUp; the handlers are a separate list
        /// from the WinForms event.
        /// </summary>
        public event IPivotControlEvents_MouseUpEventHandler MouseUpEvent {
            add {
                mouseUpEvent = ((IPivotControlEvents_MouseUpEventHandler)(System.Delegate.Combine(mouseUpEvent, value)));
            }
            remove {
                mouseUpEvent = ((IPivotControlEvents_MouseUpEventHandler)(System.Delegate.Remove(mouseUpEvent, value)));
            }
        }
        
        private IPivotControlEvents_MouseMoveEventHandler mouseMoveEvent;
        
        /// <summary>
        /// Named MouseMoveEvent to avoid hiding Control.MouseMove; it is kept in its own delegate
        /// field.
        /// </summary>
        public event IPivotControlEvents_MouseMoveEventHandler MouseMoveEvent {
            add {
                mouseMoveEvent = ((IPivotControlEvents_MouseMoveEventHandler)(System.Delegate.Combine(mouseMoveEvent, value)));
            }
            remove {
                mouseMoveEvent = ((IPivotControlEvents_MouseMoveEventHandler)(System.Delegate.Remove(mouseMoveEvent, value)));
            }
        }
        
        private IPivotControlEvents_MouseDownEventHandler mouseDownEvent;
        
        /// <summary>
        /// Named MouseDownEvent to avoid hiding Control.MouseDown; it is raised only through
        /// RaiseOnMouseDownEvent.
        /// </summary>
        public event IPivotControlEvents_MouseDownEventHandler MouseDownEvent {
            add {
                mouseDownEvent = ((IPivotControlEvents_MouseDownEventHandler)(System.Delegate.Combine(mouseDownEvent, value)));
            }
            remove {
                mouseDownEvent = ((IPivotControlEvents_MouseDownEventHandler)(System.Delegate.Remove(mouseDownEvent, value)));
            }
        }
        
        private System.EventHandler onDisconnect;
        
        /// <summary>
        /// The event name already starts with On, which is why its raise method is called
        /// RaiseOnOnDisconnect.
        /// </summary>
        public event System.EventHandler OnDisconnect {
            add {
                onDisconnect = ((System.EventHandler)(System.Delegate.Combine(onDisconnect, value)));
            }
            remove {
                onDisconnect = ((System.EventHandler)(System.Delegate.Remove(onDisconnect, value)));
            }
        }
        
        private System.EventHandler onConnect;
        
        /// <summary>
        /// Paired with OnDisconnect but kept in a separate list; RaiseOnOnConnect invokes it.
        /// </summary>
        public event System.EventHandler OnConnect {
            add {
                onConnect = ((System.EventHandler)(System.Delegate.Combine(onConnect, value)));
            }
            remove {
                onConnect = ((System.EventHandler)(System.Delegate.Remove(onConnect, value)));
            }
        }
        
        private System.EventHandler query;
        
        /// <summary>
        /// A plain EventHandler with no arguments beyond EventArgs, raised through RaiseOnQuery.
        /// </summary>
        public event System.EventHandler Query {
            add {
                query = ((System.EventHandler)(System.Delegate.Combine(query, value)));
            }
            remove {
                query = ((System.EventHandler)(System.Delegate.Remove(query, value)));
            }
        }
        
        private System.EventHandler beforeQuery;
        
        /// <summary>
        /// Kept separate from Query. Each has its own field, so ordering between the two depends
        /// only on when their RaiseOn methods are called.
        /// </summary>
        public event System.EventHandler BeforeQuery {
            add {
                beforeQuery = ((System.EventHandler)(System.Delegate.Combine(beforeQuery, value)));
            }
            remove {
                beforeQuery = ((System.EventHandler)(System.Delegate.Remove(beforeQuery, value)));
            }
        }
        
        private IPivotControlEvents_PivotTableChangeEventHandler pivotTableChange;
        
        /// <summary>
        /// Carries the interop PivotTableChange argument type, and handlers receive whatever object
        /// the raiser passes.
        /// </summary>
        public event IPivotControlEvents_PivotTableChangeEventHandler PivotTableChange {
            add {
                pivotTableChange = ((IPivotControlEvents_PivotTableChangeEventHandler)(System.Delegate.Combine(pivotTableChange, value)));
            }
            remove {
                pivotTableChange = ((IPivotControlEvents_PivotTableChangeEventHandler)(System.Delegate.Remove(pivotTableChange, value)));
            }
        }
        
        private IPivotControlEvents_DataChangeEventHandler dataChange;
        
        /// <summary>
        /// Same accessor pattern; raised only by RaiseOnDataChange.
        /// </summary>
        public event IPivotControlEvents_DataChangeEventHandler DataChange {
            add {
                dataChange = ((IPivotControlEvents_DataChangeEventHandler)(System.Delegate.Combine(dataChange, value)));
            }
            remove {
                dataChange = ((IPivotControlEvents_DataChangeEventHandler)(System.Delegate.Remove(dataChange, value)));
            }
        }
        
        private IPivotControlEvents_ViewChangeEventHandler viewChange;
        
        /// <summary>
        /// Same accessor pattern; raised only by RaiseOnViewChange.
        /// </summary>
        public event IPivotControlEvents_ViewChangeEventHandler ViewChange {
            add {
                viewChange = ((IPivotControlEvents_ViewChangeEventHandler)(System.Delegate.Combine(viewChange, value)));
            }
            remove {
                viewChange = ((IPivotControlEvents_ViewChangeEventHandler)(System.Delegate.Remove(viewChange, value)));
            }
        }
        
        private System.EventHandler selectionChange;
        
        /// <summary>
        /// A plain EventHandler, so handlers learn of the change only through the event itself and
        /// must read Selection or SelectionType for details.
        /// </summary>
        public event System.EventHandler SelectionChange {
            add {
                selectionChange = ((System.EventHandler)(System.Delegate.Combine(selectionChange, value)));
            }
            remove {
                selectionChange = ((System.EventHandler)(System.Delegate.Remove(selectionChange, value)));
            }
        }

        /// <summary>
        /// Every method wrapper guards with ActiveXInvokeKind.MethodInvoke rather than a property
        /// kind, then makes exactly one call on ocx with the same arguments. There is no retry, and
        /// exceptions from the control propagate to the caller.
        /// </summary>
        public virtual void OkToBindToControlByName() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OkToBindToControlByName", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.OkToBindToControlByName();
        }
        
        /// <summary>
        /// A no-argument call forwarded to ocx with the usual null guard.
        /// </summary>
        public virtual void CancelDragDrop() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CancelDragDrop", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.CancelDragDrop();
        }

        /// <summary>
        /// Optional lets a C# caller leave accept out, in which case the value passed is
        /// default(bool), false; that false is forwarded to the control as is.
        /// </summary>
        public virtual void EndEdit([System.Runtime.InteropServices.Optional] bool accept) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("EndEdit", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.EndEdit(accept);
        }
        
        /// <summary>
        /// All three parameters are optional. Omitted enum arguments arrive as the enum's zero
        /// value and are forwarded unchanged; the wrapper adds no defaults of its own.
        /// </summary>
        public virtual void StartEdit([System.Runtime.InteropServices.Optional] object initialValue, [System.Runtime.InteropServices.Optional] OWC10.PivotArrowModeEnum arrowMode, [System.Runtime.InteropServices.Optional] OWC10.PivotCaretPositionEnum caretPosition) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("StartEdit", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.StartEdit(initialValue, arrowMode, caretPosition);
        }
        
        /// <summary>
        /// The x and y values and the menu object are passed through without coordinate conversion,
        /// so they must already be in the form the control expects.
        /// </summary>
        public virtual void ShowContextMenu(int x, int y, object menu) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ShowContextMenu", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ShowContextMenu(x, y, menu);
        }
        
        /// <summary>
        /// A no-argument call forwarded to ocx.
        /// </summary>
        public virtual void ShowAbout() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ShowAbout", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ShowAbout();
        }
        
        /// <summary>
        /// The topic number is forwarded unchecked; the wrapper does not validate it.
        /// </summary>
        public virtual void ShowHelp(int topic) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ShowHelp", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ShowHelp(topic);
        }
        
        /// <summary>
        /// Control already has Select(), so this is named CtlSelect and calls ocx.Select. The
        /// optional trailing arguments default to zero or false when omitted from C#.
        /// </summary>
        public virtual void CtlSelect(object selection, object activeObject, [System.Runtime.InteropServices.Optional] OWC10.PivotScrollTypeEnum scrollType, [System.Runtime.InteropServices.Optional] bool update, [System.Runtime.InteropServices.Optional] bool notify) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CtlSelect", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Select(selection, activeObject, scrollType, update, notify);
        }
        
        /// <summary>
        /// Control already has DoDragDrop, hence the Ctl prefix. dwLegalEffect is forwarded as a
        /// raw int and is not translated to or from the WinForms DragDropEffects type.
        /// </summary>
        public virtual void CtlDoDragDrop(OWC10.DropSource source, object dragItem, OWC10.DropTarget target, int dwLegalEffect) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CtlDoDragDrop", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.DoDragDrop(source, dragItem, target, dwLegalEffect);
        }

        /// <summary>
        /// The selection argument is optional and typed object; whatever arrives, omitted or not,
        /// is passed to ocx.Copy unchanged.
        /// </summary>
        public virtual void Copy([System.Runtime.InteropServices.Optional] object selection) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Copy", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Copy(selection);
        }
        
        /// <summary>
        /// A no-argument call forwarded to ocx with the MethodInvoke guard.
        /// </summary>
        public virtual void LocateDataSource() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LocateDataSource", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.LocateDataSource();
        }
        
        /// <summary>
        /// All four arguments are optional. Omitted strings arrive as null and omitted width and
        /// height as 0, and they are forwarded like that, with no size computed here.
        /// </summary>
        public virtual void ExportPicture([System.Runtime.InteropServices.Optional] string filename, [System.Runtime.InteropServices.Optional] string filterName, [System.Runtime.InteropServices.Optional] int width, [System.Runtime.InteropServices.Optional] int height) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ExportPicture", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ExportPicture(filename, filterName, width, height);
        }
        
        /// <summary>
        /// Control already has Refresh, which repaints the host window. This CtlRefresh instead
        /// calls the control's own Refresh through ocx.
        /// </summary>
        public virtual void CtlRefresh() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CtlRefresh", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Refresh();
        }
        
        /// <summary>
        /// Both arguments are optional. An omitted filename arrives as null and an omitted action
        /// as the enum's zero value; both go to ocx.Export unchanged.
        /// </summary>
        public virtual void Export([System.Runtime.InteropServices.Optional] string filename, [System.Runtime.InteropServices.Optional] OWC10.PivotExportActionEnum action) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Export", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Export(filename, action);
        }
        
        /// <summary>
        /// AxHost calls this to connect events. It passes ocx as the event source, so it relies on
        /// AttachInterfaces having set ocx first. Any exception is caught and ignored, which leaves
        /// the events unconnected without any error reaching the caller.
        /// </summary>
        protected override void CreateSink() {
            try {
                // The multicaster is created first and given this control, so it has a reference
                // to the instance whose internal RaiseOn methods and delegate lists live here.
                this.eventMulticaster = new AxPivotTableEventMulticaster(this);
                // ConnectionPointCookie subscribes the sink to the IPivotControlEvents connection
                // point of ocx. Until this succeeds, no event handlers added above can be reached
                // from the control.
                this.cookie = new System.Windows.Forms.AxHost.ConnectionPointCookie(this.ocx, this.eventMulticaster, typeof(OWC10.IPivotControlEvents));
            }
            catch (System.Exception) {
            }
        }
        
        /// <summary>
        /// AxHost calls this when events should be disconnected. Any exception from Disconnect is
        /// caught and ignored, including one caused by cookie never having been assigned because
        /// CreateSink failed.
        /// </summary>
        protected override void DetachSink() {
            try {
                this.cookie.Disconnect();
            }
            catch (System.Exception) {
            }
        }
        
        /// <summary>
        /// AxHost calls this once the underlying object exists. GetOcx returns that object, and the
        /// cast to OWC10.IPivotControl is what enables every other member. A failed cast is
        /// swallowed, so ocx keeps its previous value, null on first attach, and later calls throw
        /// InvalidActiveXStateException.
        /// </summary>
        protected override void AttachInterfaces() {
            try {
                this.ocx = ((OWC10.IPivotControl)(this.GetOcx()));
            }
            catch (System.Exception) {
            }
        }
        
        /// <summary>
        /// The RaiseOn methods are internal, so other types in this assembly can call them; nothing
        /// in this class does. Each one passes sender and e through unchanged.
        /// </summary>
        internal void RaiseOnBeforeScreenTip(object sender, IPivotControlEvents_BeforeScreenTipEvent e) {
            // Reading a null list would throw, so an event with no handlers is simply skipped. If
            // a handler throws, the exception propagates and later handlers in the same list are
            // not called.
            if ((this.beforeScreenTip != null)) {
                this.beforeScreenTip(sender, e);
            }
        }
        
        /// <summary>
        /// Same null check and invocation, over the EndEditEvent list.
        /// </summary>
        internal void RaiseOnEndEditEvent(object sender, IPivotControlEvents_EndEditEvent e) {
            if ((this.endEditEvent != null)) {
                this.endEditEvent(sender, e);
            }
        }
        
        /// <summary>
        /// Same null check and invocation, over the StartEditEvent list.
        /// </summary>
        internal void RaiseOnStartEditEvent(object sender, IPivotControlEvents_StartEditEvent e) {
            if ((this.startEditEvent != null)) {
                this.startEditEvent(sender, e);
            }
        }
        
        /// <summary>
        /// Invokes the BeforeContextMenu list. Any changes handlers make to e are visible to the
        /// caller afterwards, because the same argument object is passed to each handler in turn.
        /// </summary>
        internal void RaiseOnBeforeContextMenu(object sender, IPivotControlEvents_BeforeContextMenuEvent e) {
            if ((this.beforeContextMenu != null)) {
                this.beforeContextMenu(sender, e);
            }
        }
        
        /// <summary>
        /// Invokes the BeforeKeyPress list with the caller's argument object, shared by all
        /// handlers in order.
        /// </summary>
        internal void RaiseOnBeforeKeyPress(object sender, IPivotControlEvents_BeforeKeyPressEvent e) {
            if ((this.beforeKeyPress != null)) {
                this.beforeKeyPress(sender, e);
            }
        }
        
        internal void RaiseOnBeforeKeyUp(object sender, IPivotControlEvents_BeforeKeyUpEvent e) {
            if ((this.beforeKeyUp != null)) {
                this.beforeKeyUp(sender, e);
            }
        }
        
        internal void RaiseOnBeforeKeyDown(object sender, IPivotControlEvents_BeforeKeyDownEvent e) {
            if ((this.beforeKeyDown != null)) {
                this.beforeKeyDown(sender, e);
            }
        }
        
        /// <summary>
        /// Raises KeyPressEvent only. It does not raise Control.KeyPress, which WinForms handles on
        /// its own.
        /// </summary>
        internal void RaiseOnKeyPressEvent(object sender, IPivotControlEvents_KeyPressEvent e) {
            if ((this.keyPressEvent != null)) {
                this.keyPressEvent(sender, e);
            }
        }
        
        internal void RaiseOnKeyUpEvent(object sender, IPivotControlEvents_KeyUpEvent e) {
            if ((this.keyUpEvent != null)) {
                this.keyUpEvent(sender, e);
            }
        }
        
        internal void RaiseOnKeyDownEvent(object sender, IPivotControlEvents_KeyDownEvent e) {
            if ((this.keyDownEvent != null)) {
                this.keyDownEvent(sender, e);
            }
        }
        
        /// <summary>
        /// Invokes the CommandExecute list. CommandBeforeExecute has its own method below, and
        /// neither calls the other.
        /// </summary>
        internal void RaiseOnCommandExecute(object sender, IPivotControlEvents_CommandExecuteEvent e) {
            if ((this.commandExecute != null)) {
                this.commandExecute(sender, e);
            }
        }
        
        internal void RaiseOnCommandBeforeExecute(object sender, IPivotControlEvents_CommandBeforeExecuteEvent e) {
            if ((this.commandBeforeExecute != null)) {
                this.commandBeforeExecute(sender, e);
            }
        }
        
        internal void RaiseOnCommandTipText(object sender, IPivotControlEvents_CommandTipTextEvent e) {
            if ((this.commandTipText != null)) {
                this.commandTipText(sender, e);
            }
        }
        
        internal void RaiseOnCommandChecked(object sender, IPivotControlEvents_CommandCheckedEvent e) {
            if ((this.commandChecked != null)) {
                this.commandChecked(sender, e);
            }
        }
        
        internal void RaiseOnCommandEnabled(object sender, IPivotControlEvents_CommandEnabledEvent e) {
            if ((this.commandEnabled != null)) {
                this.commandEnabled(sender, e);
            }
        }
        
        /// <summary>
        /// Passes the caller's EventArgs through as is; no new EventArgs instance is created here.
        /// </summary>
        internal void RaiseOnDblClick(object sender, System.EventArgs e) {
            if ((this.dblClick != null)) {
                this.dblClick(sender, e);
            }
        }
        
        /// <summary>
        /// Raises ClickEvent only, leaving Control.Click untouched.
        /// </summary>
        internal void RaiseOnClickEvent(object sender, System.EventArgs e) {
            if ((this.clickEvent != null)) {
                this.clickEvent(sender, e);
            }
        }
        
        /// <summary>
        /// Raises MouseWheelEvent with the interop argument object, with no conversion to WinForms
        /// mouse types.
        /// </summary>
        internal void RaiseOnMouseWheelEvent(object sender, IPivotControlEvents_MouseWheelEvent e) {
            if ((this.mouseWheelEvent != null)) {
                this.mouseWheelEvent(sender, e);
            }
        }
        
        internal void RaiseOnMouseUpEvent(object sender, IPivotControlEvents_MouseUpEvent e) {
            if ((this.mouseUpEvent != null)) {
                this.mouseUpEvent(sender, e);
            }
        }
        
        internal void RaiseOnMouseMoveEvent(object sender, IPivotControlEvents_MouseMoveEvent e) {
            if ((this.mouseMoveEvent != null)) {
                this.mouseMoveEvent(sender, e);
            }
        }
        
        internal void RaiseOnMouseDownEvent(object sender, IPivotControlEvents_MouseDownEvent e) {
            if ((this.mouseDownEvent != null)) {
                this.mouseDownEvent(sender, e);
            }
        }
        
        /// <summary>
        /// The doubled On comes from prefixing RaiseOn to the event name OnDisconnect.
        /// </summary>
        internal void RaiseOnOnDisconnect(object sender, System.EventArgs e) {
            if ((this.onDisconnect != null)) {
                this.onDisconnect(sender, e);
            }
        }
        
        /// <summary>
        /// The doubled On again comes from the event name OnConnect.
        /// </summary>
        internal void RaiseOnOnConnect(object sender, System.EventArgs e) {
            if ((this.onConnect != null)) {
                this.onConnect(sender, e);
            }
        }
        
        /// <summary>
        /// Invokes the Query list; it is independent of RaiseOnBeforeQuery, and neither triggers
        /// the other.
        /// </summary>
        internal void RaiseOnQuery(object sender, System.EventArgs e) {
            if ((this.query != null)) {
                this.query(sender, e);
            }
        }
        
        internal void RaiseOnBeforeQuery(object sender, System.EventArgs e) {
            if ((this.beforeQuery != null)) {
                this.beforeQuery(sender, e);
            }
        }
        
        /// <summary>
        /// Invokes the PivotTableChange list with the interop argument object unchanged.
        /// </summary>
        internal void RaiseOnPivotTableChange(object sender, IPivotControlEvents_PivotTableChangeEvent e) {
            if ((this.pivotTableChange != null)) {
                this.pivotTableChange(sender, e);
            }
        }
        
        internal void RaiseOnDataChange(object sender, IPivotControlEvents_DataChangeEvent e) {
            if ((this.dataChange != null)) {
                this.dataChange(sender, e);
            }
        }
        
        internal void RaiseOnViewChange(object sender, IPivotControlEvents_ViewChangeEvent e) {
            if ((this.viewChange != null)) {
                this.viewChange(sender, e);
            }
        }
        
        /// <summary>
        /// Invokes the SelectionChange list with plain EventArgs. Handlers that need detail read
        /// Selection or SelectionType from the control themselves.
        /// </summary>
        internal void RaiseOnSelectionChange(object sender, System.EventArgs e) {
            if ((this.selectionChange != null)) {
                this.selectionChange(sender, e);
            }
        }

        /// <summary>
        /// AxHost calls this when the control becomes in-place active. This is the point where a
        /// DataSource value that was set earlier, while ocx was missing or PropsValid was false,
        /// finally reaches the control.
        /// </summary>
        protected override void OnInPlaceActive() {
            // The base implementation runs first, so AxHost's own activation work is done before
            // the data source is assigned.
            base.OnInPlaceActive();

            // Only a non-null cached value is pushed. Example: if DataSource was never set, or was
            // set to null, nothing is assigned here and the control keeps whatever data source it
            // already has.
            if (axDataSource != null) {
                ocx.DataSource = axDataSource;
            }
        }
    }
}
