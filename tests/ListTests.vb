''' <summary>
''' Drives the per-list controls of the main form through its buttons and list events: Add copies a
''' text box into its list, Up and Down move the selected entry, and a double click removes it. Each
''' test gets a new ListTests object whose Ui.MainForm call empties every list, so counts start at
''' zero. The Add helper answers any message with OK and returns what was said. That lets a test
''' tell a silent refusal from a reported one.
''' </summary>
Public Class ListTests

    Private ReadOnly frmMain As configurator = Ui.MainForm()

    ''' <summary>
    ''' Selects the tab holding the box (box, then group, then tab page) so that its button can be
    ''' clicked. The button name comes from dropping the four-character txt_ prefix, so txt_Client
    ''' gives btn_Add_Client.
    ''' </summary>
    Private Function Add(ByVal txtName As TextBox, ByVal sName As String) As List(Of String)
        frmMain.tabTabs.SelectedTab = txtName.Parent.Parent
        txtName.Text = sName
        Return Ui.Answer(Sub() CType(txtName.Parent.Controls("btn_Add_" & txtName.Name.Substring(4)), Button).PerformClick(), Nothing, "OK")
    End Function

    <Fact>
    Public Sub AddPutsTheTextAtTheEndOfItsListAndEmptiesTheBox()
        Add(frmMain.txt_Client, "SMITH")
        Add(frmMain.txt_Client, "JONES (2)")
        Add(frmMain.txt_Custom3, "A_B!-$%")

        Assert.Equal({"SMITH", "JONES (2)"}, frmMain.lst_Client.Items.Cast(Of String))
        Assert.Equal({"A_B!-$%"}, frmMain.lst_Custom3.Items.Cast(Of String))
        Assert.Equal("", frmMain.txt_Client.Text)
        Assert.Equal(0, frmMain.lst_Custom1.Items.Count)
    End Sub

    <Fact>
    Public Sub AddRefusesAnEmptyBoxAFullListAndInvalidCharacters()
        ' An empty box is refused without any message.
        Assert.Empty(Add(frmMain.txt_Farm, ""))
        Assert.Equal(0, frmMain.lst_Farm.Items.Count)

        For i As Integer = 1 To 20
            Add(frmMain.txt_Farm, "FARM " & i)
        Next
        Assert.Equal({"EZ-Guide Name Tool: This list holds a maximum of 20 entries."}, Add(frmMain.txt_Farm, "FARM 21"))
        Assert.Equal(20, frmMain.lst_Farm.Items.Count)

        For i As Integer = 1 To 60
            Add(frmMain.txt_Field, "FIELD " & i)
        Next
        Assert.Equal("FIELD 60", frmMain.lst_Field.Items(59))
        ' The 61st field is refused with one message.
        Assert.Single(Add(frmMain.txt_Field, "FIELD 61"))
        Assert.Equal(60, frmMain.lst_Field.Items.Count)

        Assert.Equal({"EZ-Guide Name Tool: Valid characters are [A-Z] [0-9] _ ! - $ % ( ) and Space."}, Add(frmMain.txt_Event, "NO.1"))
        Assert.Equal(0, frmMain.lst_Event.Items.Count)
    End Sub

    <Fact>
    Public Sub UpAndDownSwapTheSelectedEntryWithItsNeighbour()
        frmMain.tabTabs.SelectedTab = frmMain.tabTab3
        frmMain.lst_WindDir.Items.AddRange({"N", "S", "E"})
        frmMain.lst_SoilType.Items.AddRange({"CLAY", "SAND"})

        frmMain.btn_WindDir_Up.PerformClick()
        Assert.Equal({"N", "S", "E"}, frmMain.lst_WindDir.Items.Cast(Of String))

        frmMain.lst_WindDir.SelectedIndex = 2
        ' From index 2, two Ups reach the top and the third does nothing, and the selection
        ' follows the moved entry.
        frmMain.btn_WindDir_Up.PerformClick()
        frmMain.btn_WindDir_Up.PerformClick()
        frmMain.btn_WindDir_Up.PerformClick()
        Assert.Equal({"E", "N", "S"}, frmMain.lst_WindDir.Items.Cast(Of String))
        Assert.Equal(0, frmMain.lst_WindDir.SelectedIndex)

        frmMain.btn_WindDir_Down.PerformClick()
        Assert.Equal({"N", "E", "S"}, frmMain.lst_WindDir.Items.Cast(Of String))
        Assert.Equal(1, frmMain.lst_WindDir.SelectedIndex)

        frmMain.lst_SoilType.SelectedIndex = 1
        ' Down on the last entry changes nothing, while Down on index 0 swaps CLAY and SAND.
        frmMain.btn_SoilType_Down.PerformClick()
        frmMain.lst_SoilType.SelectedIndex = 0
        frmMain.btn_SoilType_Down.PerformClick()
        Assert.Equal({"SAND", "CLAY"}, frmMain.lst_SoilType.Items.Cast(Of String))
        Assert.Equal(1, frmMain.lst_SoilType.SelectedIndex)
    End Sub

    <Fact>
    Public Sub DoubleClickRemovesTheSelectedEntry()
        frmMain.tabTabs.SelectedTab = frmMain.tabTab4
        frmMain.lst_Crop.Items.AddRange({"CORN", "WHEAT", "OATS"})
        frmMain.lst_TargetPests.Items.AddRange({"APHID", "MITE"})

        ' With no selection, nothing is removed.
        Ui.DoubleClick(frmMain.lst_Crop)
        Assert.Equal(3, frmMain.lst_Crop.Items.Count)

        frmMain.lst_Crop.SelectedIndex = 1
        Ui.DoubleClick(frmMain.lst_Crop)
        frmMain.lst_TargetPests.SelectedIndex = 0
        Ui.DoubleClick(frmMain.lst_TargetPests)

        Assert.Equal({"CORN", "OATS"}, frmMain.lst_Crop.Items.Cast(Of String))
        Assert.Equal({"MITE"}, frmMain.lst_TargetPests.Items.Cast(Of String))
    End Sub

End Class
