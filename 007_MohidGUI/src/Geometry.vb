' Edits a geometry data file through a form, reading its header keys and its repeated domain
' blocks into controls and writing them back when OK is pressed. Each domain is kept as its own
' GeometryDomain dialog form inside the Domains collection, and its values live in that form's
' controls. The collection is kept in descending ID order: the first item has ID equal to the
' count and the last has ID 1. Adding, removing and moving domains re-establish that numbering,
' and UpdateListBox rebuilds the list box from the collection after each change.
Imports System.ComponentModel
Imports Mohid_Base

Public Class Geometry

#Region "Variables"
    ''' <summary>
    ''' Path of the file read on load and rewritten on OK; the parameterless constructor leaves it
    ''' unset.
    ''' </summary>
    Private Datafile As String
    ''' <summary>
    ''' One-based Collection of GeometryDomain forms owned by this form; every removal path disposes
    ''' the form it removes.
    ''' </summary>
    Private Domains As New Collection
#End Region

#Region "Constructors"


    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Public Sub New(ByVal lDataFile As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        Datafile = lDataFile
    End Sub

#End Region

#Region "Form events"


    ''' <summary>
    ''' TabPage2 is disabled before reading so that, if the file sets IMPERMEABILITY, the
    ''' CheckedChanged handler turns the page back on.
    ''' </summary>
    Private Sub Geometry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Disable the Impermeability page
        TabPage2.Enabled = False
        Try
            ReadDataFile()
        Catch ex As Exception
            MsgBox("Error Reading " & Datafile, MsgBoxStyle.Critical, "Error")
        End Try
        'Check if domains are in the right order
        Dim compare As Integer = Domains.Count
        Dim GeomDom As GeometryDomain
        Dim Compare2 As Boolean = False
        For Each GeomDom In Domains
            If Val(GeomDom.txtID.Text) <> compare Then Compare2 = True
            compare -= 1
        Next
        If Compare2 Then
            MsgBox("Domains are not in the right order. Move them! " & Datafile, MsgBoxStyle.Information, "Information")
        End If

        UpdateListBox()
    End Sub

    Private Sub ButtonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdd.Click
        Dim NewDomain As GeometryDomain

        ' A new domain takes the next free ID, e.g. 3 when two domains exist.
        NewDomain = New GeometryDomain
        NewDomain.txtDomainType.Text = ComboBox1.Text
        NewDomain.txtID.Text = Domains.Count + 1

        If NewDomain.ShowDialog(Me) = DialogResult.OK Then
            ' The new domain goes in front, so the IDs stay descending (3, 2, 1). Adding with
            ' Before:=1 would fail on an empty Collection, which is why the first domain is added
            ' plainly.
            If Domains.Count = 0 Then Domains.Add(NewDomain) Else Domains.Add(NewDomain, , 1)
        Else
            ' A cancelled dialog's form is never stored, so it is disposed here.
            NewDomain.Dispose()
        End If

        UpdateListBox()
    End Sub


    Private Sub ButtonEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEdit.Click
        ' The list box index is zero-based and the Collection is one-based; UpdateListBox always
        ' selects an item when the list is non-empty, so the index is valid.
        CType(Domains.Item(ListDomains.SelectedIndex + 1), GeometryDomain).ShowDialog()
    End Sub

    Private Sub ButtonClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClear.Click
        ' ListBox index starts at 0 and Collection at 1
        CType(Domains.Item(ListDomains.SelectedIndex + 1), GeometryDomain).Dispose()
        Domains.Remove(ListDomains.SelectedIndex + 1)
        ' Renumbering after removal keeps the IDs at Count down to 1 with no gaps.
        UpDateDomainIDs()
        UpdateListBox()
    End Sub

    Private Sub ButtonClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClearAll.Click
        ' Each pass disposes and removes whatever item is first, so the loop empties the
        ' collection from the front.
        For Each GeomDomain As GeometryDomain In Domains
            CType(Domains.Item(1), GeometryDomain).Dispose()
            Domains.Remove(1)
        Next
        UpdateListBox()
    End Sub

#End Region

#Region "Subs and functions"

    Private Sub ReadDataFile()

        ' With no file present the form starts with empty fields and no domains.
        If Not System.IO.File.Exists(Datafile) Then Exit Sub

        Dim MyData As New EnterData(Datafile)

        MyData.GetDataStr("MINIMUMDEPTH", txtMinimumDepth.Text)
        MyData.GetDataStr("FACES_OPTION", ComboBox2.Text)
        ' Loading this key sets the checkbox, which decides whether the four coefficient keys
        ' below are read at all.
        MyData.GetDataStr("IMPERMEABILITY", chkImpermeability.Checked)

        If chkImpermeability.Checked Then
            MyData.GetDataStr("IMPER_COEF_U", txtCoefU.Text)
            MyData.GetDataStr("IMPER_COEFX_U", txtCoefXU.Text)
            MyData.GetDataStr("IMPER_COEF_V", txtCoefV.Text)
            MyData.GetDataStr("IMPER_COEFX_V", txtCoefXV.Text)
        End If

        Dim Found As Boolean = True
        Dim DomainElement As GeometryDomain
        ' Found is passed by reference and reports whether another begindomain/enddomain block was
        ' extracted; the loop stops on the first call that finds none.
        MyData.ExtractBlockFromBuffer("<begindomain>", "<enddomain>", Found)
        While Found
            DomainElement = New GeometryDomain
            ' Every key inside a domain block is read with the extra argument 2, unlike the header
            ' keys above.
            MyData.GetDataStr("ID", DomainElement.txtID.Text, 2)
            MyData.GetDataStr("TYPE", DomainElement.txtDomainType.Text, 2)
            MyData.GetDataStr("LAYERS", DomainElement.txtLayers.Text, 2)
            MyData.GetDataLog("EQUIDISTANT", DomainElement.chkEquiDist.Checked, 2)
            If Not DomainElement.chkEquiDist.Checked Then
                MyData.GetDataStr("LAYERTHICKNESS", DomainElement.txtLayerThick.Text, 2)
            End If
            ' The keys read for each type must match the conditions in WriteDataFile. For example,
            ' a LAGRANGIAN domain reads TOLERANCEDEPTH, DOMAINDEPTH, the four Lagrangian keys and
            ' MININITIALLAYERTHICKNESS.
            If DomainElement.txtDomainType.Text.Equals("SIGMA") Or DomainElement.txtDomainType.Text.Equals("LAGRANGIAN") Then
                MyData.GetDataStr("TOLERANCEDEPTH", DomainElement.txtToleranceDepth.Text, 2)
            End If
            If DomainElement.txtDomainType.Text.Equals("FIXSPACING") Or DomainElement.txtDomainType.Text.Equals("FIXSEDIMENT") Then
                MyData.GetDataStr("TOTALTHICKNESS", DomainElement.txtTotalThickness.Text, 2)
            Else
                MyData.GetDataStr("DOMAINDEPTH", DomainElement.txtDomainDepth.Text, 2)
            End If

            If DomainElement.txtDomainType.Text.Equals("LAGRANGIAN") Then
                MyData.GetDataStr("MINEVOLVELAYERTHICKNESS", DomainElement.txtMinEvolLayer.Text, 2)
                MyData.GetDataStr("GRIDMOVEMENTDUMP", DomainElement.txtGridMoveDump.Text, 2)
                MyData.GetDataStr("DISPLACEMENT_LIMIT", DomainElement.txtDisplaceLimit.Text, 2)
                MyData.GetDataStr("INITIALIZATION_METHOD", DomainElement.ComboBox1.Text, 2)
            End If

            If DomainElement.txtDomainType.Text.Equals("CARTESIAN") Or DomainElement.txtDomainType.Text.Equals("HARMONIC") Or DomainElement.txtDomainType.Text.Equals("LAGRANGIAN") Then
                MyData.GetDataStr("MININITIALLAYERTHICKNESS", DomainElement.txtMinInitialLayer.Text, 2)
            End If
            ' Appending keeps the file's block order as the collection order, which the ID check
            ' in Geometry_Load relies on.
            Domains.Add(DomainElement)
            MyData.ExtractBlockFromBuffer("<begindomain>", "<enddomain>", Found)
        End While

    End Sub

    Private Sub WriteDataFile()

        ' The file is deleted and written again from the controls, so keys that no longer apply do
        ' not remain.
        If System.IO.File.Exists(Datafile) Then System.IO.File.Delete(Datafile)

        Dim MyFile As New OutData(Datafile)
        MyFile.WriteDataLine("MINIMUMDEPTH", txtMinimumDepth.Text)
        MyFile.WriteDataLine("FACES_OPTION", ComboBox2.Text)
        MyFile.WriteDataLine("IMPERMEABILITY", chkImpermeability.Checked)
        If chkImpermeability.Checked Then
            MyFile.WriteDataLine("IMPER_COEF_U", txtCoefU.Text)
            MyFile.WriteDataLine("IMPER_COEFX_U", txtCoefXU.Text)
            MyFile.WriteDataLine("IMPER_COEF_V", txtCoefV.Text)
            MyFile.WriteDataLine("IMPER_COEFX_V", txtCoefXV.Text)
        End If


        Dim DomainElement As GeometryDomain
        ' Blocks are written in collection order, i.e. highest ID first, matching the order
        ' ReadDataFile appends them.
        For Each DomainElement In Domains
            MyFile.WriteDataLine("<begindomain>")

            MyFile.WriteDataLine("ID", DomainElement.txtID.Text)

            MyFile.WriteDataLine("TYPE", DomainElement.txtDomainType.Text)

            MyFile.WriteDataLine("LAYERS", DomainElement.txtLayers.Text)

            ' EQUIDISTANT is written only when true; when false, LAYERTHICKNESS is written
            ' instead.
            If DomainElement.chkEquiDist.Checked Then
                MyFile.WriteDataLine("EQUIDISTANT", DomainElement.chkEquiDist.Checked)
            End If
            If Not DomainElement.chkEquiDist.Checked Then
                MyFile.WriteDataLine("LAYERTHICKNESS", DomainElement.txtLayerThick.Text)
            End If
            If DomainElement.txtDomainType.Text.Equals("SIGMA") Or DomainElement.txtDomainType.Text.Equals("LAGRANGIAN") Then
                MyFile.WriteDataLine("TOLERANCEDEPTH", DomainElement.txtToleranceDepth.Text)
            End If

            If DomainElement.txtDomainType.Text.Equals("FIXSPACING") Or DomainElement.txtDomainType.Text.Equals("FIXSEDIMENT") Then
                MyFile.WriteDataLine("TOTALTHICKNESS", DomainElement.txtTotalThickness.Text)
            Else
                MyFile.WriteDataLine("DOMAINDEPTH", DomainElement.txtDomainDepth.Text)
            End If

            If DomainElement.txtDomainType.Text.Equals("LAGRANGIAN") Then
                MyFile.WriteDataLine("MINEVOLVELAYERTHICKNESS", DomainElement.txtMinEvolLayer.Text)
                MyFile.WriteDataLine("GRIDMOVEMENTDUMP", DomainElement.txtGridMoveDump.Text)
                MyFile.WriteDataLine("DISPLACEMENT_LIMIT", DomainElement.txtDisplaceLimit.Text)
                MyFile.WriteDataLine("INITIALIZATION_METHOD", DomainElement.ComboBox1.Text)
            End If

            If DomainElement.txtDomainType.Text.Equals("CARTESIAN") Or DomainElement.txtDomainType.Text.Equals("HARMONIC") Or DomainElement.txtDomainType.Text.Equals("LAGRANGIAN") Then
                MyFile.WriteDataLine("MININITIALLAYERTHICKNESS", DomainElement.txtMinInitialLayer.Text)
            End If

            MyFile.WriteDataLine("<enddomain>")
        Next

        ' Finish is called only after every block has been written.
        MyFile.Finish()

    End Sub

    Private Sub btnMoveUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMoveUp.Click
        If ListDomains.SelectedIndex > 0 Then
            ' The item at list index i sits at Collection position i+1. It is reinserted before
            ' position i, so list index 2 (position 3) becomes position 2.
            Dim obj As Object = Domains.Item(ListDomains.SelectedIndex + 1)
            Domains.Remove(ListDomains.SelectedIndex + 1)
            Domains.Add(obj, , ListDomains.SelectedIndex, )
            UpDateDomainIDs()
            UpdateListBox()
        End If
    End Sub

    Private Sub btnMoveDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMoveDown.Click
        Dim SelectedIndex As Integer
        SelectedIndex = ListDomains.SelectedIndex
        If SelectedIndex < ListDomains.Items.Count - 1 Then
            Dim MyDomain As GeometryDomain
            ' After removal, the item that followed the selected one moves into the selected one's
            ' position. Inserting after that position moves the selected item down one step; for
            ' example, selecting a in [a,b,c] gives [b,a,c].
            MyDomain = Domains.Item(SelectedIndex + 1)
            Domains.Remove(SelectedIndex + 1)
            Domains.Add(MyDomain, After:=SelectedIndex + 1)
            UpDateDomainIDs()
            UpdateListBox()
        End If
    End Sub

    Private Sub UpdateListBox()
        ' The list shows only each domain's type, in collection order, so list index and
        ' Collection position differ by exactly one.
        ListDomains.Items.Clear()
        Dim GeoDomain As GeometryDomain
        For Each GeoDomain In Domains
            ListDomains.Items.Add(GeoDomain.txtDomainType.Text)
        Next
        If ListDomains.Items.Count = 0 Then
            ButtonEdit.Enabled = False
            ButtonClear.Enabled = False
            ButtonClearAll.Enabled = False
        Else
            ButtonEdit.Enabled = True
            ButtonClear.Enabled = True
            ButtonClearAll.Enabled = True
            ' The selection always resets to the first entry, so after a move the moved item is no
            ' longer selected.
            ListDomains.SelectedIndex = 0
        End If

        ' Moving needs at least two entries; the handlers also check the bounds, since the buttons
        ' stay enabled at the ends.
        If ListDomains.Items.Count < 2 Then
            btnMoveUp.Enabled = False
            btnMoveDown.Enabled = False
        Else
            btnMoveUp.Enabled = True
            btnMoveDown.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' The first item receives Count and each later item one less, ending at 1.
    ''' </summary>
    Private Sub UpDateDomainIDs()
        Dim MyIndex As Integer = Domains.Count
        Dim MyDomain As GeometryDomain
        For Each MyDomain In Domains
            MyDomain.txtID.Text = MyIndex
            MyIndex -= 1
        Next
    End Sub

#End Region

    ''' <summary>
    ''' The dialog result is set only once the file is written: closing empties Domains, and Mono
    ''' raises the closing events as soon as a modal form's result is set.
    ''' </summary>
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        WriteDataFile()
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

#Region "Events"

    Private Sub ListDomains_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListDomains.DoubleClick
        ' Double-clicking opens the selected domain's dialog exactly as the Edit button does.
        ButtonEdit_Click(sender, e)
    End Sub

    Private Sub Geometry_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ListDomains.Items.Clear()
        ' The count is fixed when the loop starts, and each pass disposes and removes the current
        ' first item, so the collection ends empty.
        For I As Integer = 1 To Domains.Count
            CType(Domains.Item(1), GeometryDomain).Dispose()
            Domains.Remove(1)
        Next
    End Sub


    Private Sub chkImpermeability_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkImpermeability.CheckedChanged
        ' The coefficient page is usable only while impermeability is checked; WriteDataFile also
        ' writes the coefficients only in that case.
        TabPage2.Enabled = chkImpermeability.Checked
    End Sub

#End Region
End Class
