' Provides a Windows Forms editor for a set of named lists, and loads and saves them as a profile
' through clsConfig. Each list lives in its own group box on one of the tabs, made of a text box,
' a list box and add, up and down buttons that share a suffix, such as txt_Farm, lst_Farm,
' btn_Add_Farm, btn_Farm_Up and btn_Farm_Down. At load, the form uses that naming pattern to
' attach three shared handlers, so one method serves every list and finds its partner controls by
' name. Group_Controls is the single walk over the group boxes, and loading, clearing and handler
' setup all go through it. Opening a profile checks the file with clsConfig.Check_FileIsValid
' before any list is touched, then hands each list box to clsConfig.Load_Names; saving passes only
' the chosen path to clsConfig.Write_Config.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class configurator
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is still disposed if disposing the designer
        ' components throws.
        Try
            ' When disposing is False, as in a finalizer call, the managed components are left
            ' alone and only the base class runs.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents is what lets the Handles clauses below bind to these controls. The per-list
    ''' buttons and list boxes get their handlers through AddHandler at load instead.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dlgOpen As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' Each of these group boxes holds the five controls of one list, and the suffix after the
    ''' first underscore is the key that Add_Name and Move_Name use to find partner controls.
    ''' </summary>
    Friend WithEvents grpClient As System.Windows.Forms.GroupBox
    Friend WithEvents btn_Add_Client As System.Windows.Forms.Button
    Friend WithEvents txt_Client As System.Windows.Forms.TextBox
    Friend WithEvents lst_Client As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_Add_Farm As System.Windows.Forms.Button
    Friend WithEvents txt_Farm As System.Windows.Forms.TextBox
    Friend WithEvents lst_Farm As System.Windows.Forms.ListBox
    Friend WithEvents mnuSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_Add_Field As System.Windows.Forms.Button
    Friend WithEvents txt_Field As System.Windows.Forms.TextBox
    Friend WithEvents lst_Field As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_Add_Event As System.Windows.Forms.Button
    Friend WithEvents txt_Event As System.Windows.Forms.TextBox
    Friend WithEvents lst_Event As System.Windows.Forms.ListBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnLoad As System.Windows.Forms.Button
    Friend WithEvents dlgSave As System.Windows.Forms.SaveFileDialog
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelpAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnDummy As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn_Event_Down As System.Windows.Forms.Button
    Friend WithEvents btn_Event_Up As System.Windows.Forms.Button
    Friend WithEvents btn_Client_Down As System.Windows.Forms.Button
    Friend WithEvents btn_Client_Up As System.Windows.Forms.Button
    Friend WithEvents btn_Farm_Down As System.Windows.Forms.Button
    Friend WithEvents btn_Farm_Up As System.Windows.Forms.Button
    Friend WithEvents btn_Field_Down As System.Windows.Forms.Button
    Friend WithEvents btn_Field_Up As System.Windows.Forms.Button
    Friend WithEvents tabTabs As System.Windows.Forms.TabControl
    Friend WithEvents tabCFFE As System.Windows.Forms.TabPage
    Friend WithEvents tabTab2 As System.Windows.Forms.TabPage
    Friend WithEvents tabTab3 As System.Windows.Forms.TabPage
    Friend WithEvents tabTab4 As System.Windows.Forms.TabPage
    Friend WithEvents tabTab5 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_SkyConditions_Down As System.Windows.Forms.Button
    Friend WithEvents btn_SkyConditions_Up As System.Windows.Forms.Button
    Friend WithEvents btn_Add_SkyConditions As System.Windows.Forms.Button
    Friend WithEvents txt_SkyConditions As System.Windows.Forms.TextBox
    Friend WithEvents lst_SkyConditions As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_WindDir_Down As System.Windows.Forms.Button
    Friend WithEvents btn_WindDir_Up As System.Windows.Forms.Button
    Friend WithEvents btn_Add_WindDir As System.Windows.Forms.Button
    Friend WithEvents txt_WindDir As System.Windows.Forms.TextBox
    Friend WithEvents lst_WindDir As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_SoilConditions_Down As System.Windows.Forms.Button
    Friend WithEvents btn_SoilConditions_Up As System.Windows.Forms.Button
    Friend WithEvents btn_Add_SoilConditions As System.Windows.Forms.Button
    Friend WithEvents txt_SoilConditions As System.Windows.Forms.TextBox
    Friend WithEvents lst_SoilConditions As System.Windows.Forms.ListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_SoilType_Down As System.Windows.Forms.Button
    Friend WithEvents btn_SoilType_Up As System.Windows.Forms.Button
    Friend WithEvents btn_Add_SoilType As System.Windows.Forms.Button
    Friend WithEvents txt_SoilType As System.Windows.Forms.TextBox
    Friend WithEvents lst_SoilType As System.Windows.Forms.ListBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_Custom2_Down As System.Windows.Forms.Button
    Friend WithEvents btn_Custom2_Up As System.Windows.Forms.Button
    Friend WithEvents btn_Add_Custom2 As System.Windows.Forms.Button
    Friend WithEvents txt_Custom2 As System.Windows.Forms.TextBox
    Friend WithEvents lst_Custom2 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_Custom1_Down As System.Windows.Forms.Button
    Friend WithEvents btn_Custom1_Up As System.Windows.Forms.Button
    Friend WithEvents btn_Add_Custom1 As System.Windows.Forms.Button
    Friend WithEvents txt_Custom1 As System.Windows.Forms.TextBox
    Friend WithEvents lst_Custom1 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_Custom3_Down As System.Windows.Forms.Button
    Friend WithEvents btn_Custom3_Up As System.Windows.Forms.Button
    Friend WithEvents btn_Add_Custom3 As System.Windows.Forms.Button
    Friend WithEvents txt_Custom3 As System.Windows.Forms.TextBox
    Friend WithEvents lst_Custom3 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_Custom4_Down As System.Windows.Forms.Button
    Friend WithEvents btn_Custom4_Up As System.Windows.Forms.Button
    Friend WithEvents btn_Add_Custom4 As System.Windows.Forms.Button
    Friend WithEvents txt_Custom4 As System.Windows.Forms.TextBox
    Friend WithEvents lst_Custom4 As System.Windows.Forms.ListBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_AppMaterial_Down As System.Windows.Forms.Button
    Friend WithEvents btn_AppMaterial_Up As System.Windows.Forms.Button
    Friend WithEvents btn_Add_AppMaterial As System.Windows.Forms.Button
    Friend WithEvents txt_AppMaterial As System.Windows.Forms.TextBox
    Friend WithEvents lst_AppMaterial As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_AppMethod_Down As System.Windows.Forms.Button
    Friend WithEvents btn_AppMethod_Up As System.Windows.Forms.Button
    Friend WithEvents btn_Add_AppMethod As System.Windows.Forms.Button
    Friend WithEvents txt_AppMethod As System.Windows.Forms.TextBox
    Friend WithEvents lst_AppMethod As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_Crop_Down As System.Windows.Forms.Button
    Friend WithEvents btn_Crop_Up As System.Windows.Forms.Button
    Friend WithEvents btn_Add_Crop As System.Windows.Forms.Button
    Friend WithEvents txt_Crop As System.Windows.Forms.TextBox
    Friend WithEvents lst_Crop As System.Windows.Forms.ListBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_TargetPests_Down As System.Windows.Forms.Button
    Friend WithEvents btn_TargetPests_Up As System.Windows.Forms.Button
    Friend WithEvents btn_Add_TargetPests As System.Windows.Forms.Button
    Friend WithEvents txt_TargetPests As System.Windows.Forms.TextBox
    Friend WithEvents lst_TargetPests As System.Windows.Forms.ListBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_EPA_Down As System.Windows.Forms.Button
    Friend WithEvents btn_EPA_Up As System.Windows.Forms.Button
    Friend WithEvents btn_Add_EPA As System.Windows.Forms.Button
    Friend WithEvents txt_EPA As System.Windows.Forms.TextBox
    Friend WithEvents lst_EPA As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_Operator_Down As System.Windows.Forms.Button
    Friend WithEvents btn_Operator_Up As System.Windows.Forms.Button
    Friend WithEvents btn_Add_Operator As System.Windows.Forms.Button
    Friend WithEvents txt_Operator As System.Windows.Forms.TextBox
    Friend WithEvents lst_Operator As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_HarvestYear_Down As System.Windows.Forms.Button
    Friend WithEvents btn_HarvestYear_Up As System.Windows.Forms.Button
    Friend WithEvents btn_Add_HarvestYear As System.Windows.Forms.Button
    Friend WithEvents txt_HarvestYear As System.Windows.Forms.TextBox
    Friend WithEvents lst_HarvestYear As System.Windows.Forms.ListBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_FarmLocation_Down As System.Windows.Forms.Button
    Friend WithEvents btn_FarmLocation_Up As System.Windows.Forms.Button
    Friend WithEvents btn_Add_FarmLocation As System.Windows.Forms.Button
    Friend WithEvents txt_FarmLocation As System.Windows.Forms.TextBox
    Friend WithEvents lst_FarmLocation As System.Windows.Forms.ListBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_Vehicle_Down As System.Windows.Forms.Button
    Friend WithEvents btn_Vehicle_Up As System.Windows.Forms.Button
    Friend WithEvents btn_Add_Vehicle As System.Windows.Forms.Button
    Friend WithEvents txt_Vehicle As System.Windows.Forms.TextBox
    Friend WithEvents lst_Vehicle As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_Implement_Down As System.Windows.Forms.Button
    Friend WithEvents btn_Implement_Up As System.Windows.Forms.Button
    Friend WithEvents btn_Add_Implement As System.Windows.Forms.Button
    Friend WithEvents txt_Implement As System.Windows.Forms.TextBox
    Friend WithEvents lst_Implement As System.Windows.Forms.ListBox
    Friend WithEvents rad250 As System.Windows.Forms.RadioButton
    Friend WithEvents rad500 As System.Windows.Forms.RadioButton
    Friend WithEvents btnClear As System.Windows.Forms.Button

    Private Sub configurator_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Joins each list's controls to the shared handlers by the name pattern described above.
        For Each ControlX As Control In Group_Controls()
            ' The add test comes first, so btn_Add_Farm is wired to Add_Name even though it is
            ' also a Button. Only names ending in _Up or _Down reach Move_Name.
            If ControlX.Name.StartsWith("btn_Add_") Then
                AddHandler ControlX.Click, AddressOf Add_Name
            ElseIf ControlX.Name.EndsWith("_Up") Or ControlX.Name.EndsWith("_Down") Then
                AddHandler ControlX.Click, AddressOf Move_Name
            ElseIf TypeOf ControlX Is ListBox Then
                ' List boxes get a double-click handler, while text boxes, labels and anything
                ' else in the group get no handler here.
                AddHandler ControlX.DoubleClick, AddressOf Remove_Name
            End If
        Next

    End Sub

    ' Every control inside the group boxes of every tab, walked as clsConfig.Write_Config does.
    Private Function Group_Controls() As List(Of Control)

        ' Only controls placed directly in a GroupBox that sits directly on a tab page are
        ' collected. Labels and pictures placed straight on a tab are skipped.
        Dim lstControls As New List(Of Control)

        For Each tabX As TabPage In tabTabs.Controls
            For Each ControlX As Control In tabX.Controls
                ' ControlCollection is not generic, so Cast(Of Control) is needed before AddRange.
                ' The result follows tab order and then the order of controls inside each group,
                ' which is the order Load_Names is called in.
                If TypeOf ControlX Is GroupBox Then lstControls.AddRange(ControlX.Controls.Cast(Of Control))
            Next
        Next

        Return lstControls

    End Function

    Private Sub Add_Name(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The suffix is the third underscore-separated part, so btn_Add_SkyConditions gives
        ' SkyConditions. The button's own name therefore must not contain an extra underscore
        ' before the list name.
        Dim sList As String = sender.Name.Split("_"c)(2)
        ' Controls(key) looks up the group box's children by Name, so the text box and list must
        ' share the button's parent and suffix. sender is typed Object, so these member calls are
        ' late-bound.
        Dim txtName As TextBox = sender.Parent.Controls("txt_" & sList)
        Dim lbList As ListBox = sender.Parent.Controls("lst_" & sList)
        ' Twenty entries is the default cap, and Field is the only list raised to 60.
        Dim iMax As Integer = 20

        ' The same limits that clsConfig.Write_Config pads each list to.
        If sList = "Field" Then iMax = 60

        ' An empty box is ignored without a message.
        If txtName.Text = "" Then Exit Sub

        ' The cap is checked before the characters, so a full list reports its limit even when the
        ' typed text would also be rejected.
        If lbList.Items.Count >= iMax Then
            MsgBox("This list holds a maximum of " & iMax & " entries.", MsgBoxStyle.Information, "EZ-Guide Name Tool")
        ElseIf Not System.Text.RegularExpressions.Regex.IsMatch(txtName.Text, "^[A-Z0-9_!\-$%() ]+$") Then
            MsgBox("Valid characters are [A-Z] [0-9] _ ! - $ % ( ) and Space.", MsgBoxStyle.Information, "EZ-Guide Name Tool")
        Else
            ' Duplicates are not checked, so the same name can be added twice. The text box is
            ' cleared only on success, so rejected text stays in place for correction.
            lbList.Items.Add(txtName.Text)
            txtName.Text = ""
        End If

    End Sub

    Private Sub Move_Name(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' For a name like btn_Field_Up the parts are btn, Field and Up, so index 1 picks the list
        ' and index 2 the direction.
        Dim sParts() As String = sender.Name.Split("_"c)
        Dim lbList As ListBox = sender.Parent.Controls("lst_" & sParts(1))
        Dim iFrom As Integer = lbList.SelectedIndex
        ' Down is the default, and the next line flips the target to one slot above only for Up.
        Dim iTo As Integer = iFrom + 1
        Dim oName As Object

        If sParts(2) = "Up" Then iTo = iFrom - 1

        ' This stops three cases: nothing is selected (−1), the top item is moved up (target −1),
        ' or the last item is moved down (target equals Count). For example, with 3 items and
        ' index 2 selected, Down gives a target of 3 and nothing happens.
        If iFrom < 0 Or iTo < 0 Or iTo >= lbList.Items.Count Then Exit Sub

        ' Removing and then inserting at the target swaps the item with its neighbour. With A, B,
        ' C and B selected, Up removes B to leave A, C and inserts it at 0, giving B, A, C. Down
        ' inserts it at 2, giving A, C, B.
        oName = lbList.Items(iFrom)
        lbList.Items.RemoveAt(iFrom)
        lbList.Items.Insert(iTo, oName)
        ' Reselecting the moved entry lets repeated clicks keep moving the same name.
        lbList.SelectedIndex = iTo

    End Sub

    Private Sub Remove_Name(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' sender is the list box that was double-clicked. The guard covers a double-click when no
        ' item is selected, where SelectedIndex is −1.
        If sender.SelectedIndex >= 0 Then sender.Items.RemoveAt(sender.SelectedIndex)

    End Sub

    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click, mnuOpen.Click

        ' A fresh clsConfig is created for each open. Both the toolbar button and the File menu
        ' entry land here.
        Dim cConfig As New clsConfig

        ' Cancelling the dialog leaves every list as it was.
        If dlgOpen.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub

        ' Validation comes before any Load_Names call, so a rejected file leaves every list
        ' unchanged.
        If Not cConfig.Check_FileIsValid(dlgOpen.FileName) Then
            MsgBox(dlgOpen.FileName & " is not a valid profile.", MsgBoxStyle.Information, "EZ-Guide Name Tool")
            Exit Sub
        End If

        For Each ControlX As Control In Group_Controls()
            ' Load_Names receives the file name and one list box per call. Text boxes and buttons
            ' are skipped, so only lists are passed.
            If TypeOf ControlX Is ListBox Then cConfig.Load_Names(dlgOpen.FileName, ControlX)
        Next

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click, mnuSave.Click

        ' When FileOpened holds a path, the save dialog starts with that name filled in. Otherwise
        ' it keeps whatever name it last had.
        If FileOpened <> "" Then dlgSave.FileName = FileOpened

        If dlgSave.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim cConfig As New clsConfig
            ' Write_Config is given only the path and is called only after the user confirms the
            ' dialog.
            cConfig.Write_Config(dlgSave.FileName)
        End If

    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click

        ' Any answer other than Yes, including closing the box, returns without changes.
        If MsgBox("Clear all the names of every list?", MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "EZ-Guide Name Tool") <> MsgBoxResult.Yes Then Exit Sub

        For Each ControlX As Control In Group_Controls()
            ' Only the list boxes are emptied, and any text still typed in the entry boxes stays.
            If TypeOf ControlX Is ListBox Then CType(ControlX, ListBox).Items.Clear()
        Next

    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click

        Me.Close()

    End Sub

    Private Sub mnuHelpAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpAbout.Click

        ' Shows the window title with the version taken from the assembly's information.
        MsgBox(Me.Text & vbCrLf & "Version " & My.Application.Info.Version.ToString, MsgBoxStyle.Information, "EZ-Guide Name Tool")

    End Sub

End Class
