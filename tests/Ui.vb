' Reaches the program's own default form, shown as the program shows it, and answers the modal
' windows (message boxes, file dialogs) that it opens while a test runs.
Friend Module Ui

    ' The default instance that clsConfig.Write_Config reads, shown so that its Load event runs,
    ' with every list emptied and no profile remembered.
    Friend Function MainForm() As configurator
        Dim frmMain As configurator = EZ_Guide_Name_Tool.My.MyProject.Forms.configurator
        frmMain.Show()
        Application.DoEvents()
        For Each lbList As ListBox In Lists(frmMain)
            lbList.Items.Clear()
        Next
        FileOpened = ""
        Return frmMain
    End Function

    Friend Function Lists(ByVal frmMain As configurator) As List(Of ListBox)
        Return frmMain.tabTabs.TabPages.Cast(Of TabPage).SelectMany(Function(t) t.Controls.OfType(Of GroupBox)) _
            .SelectMany(Function(g) g.Controls.OfType(Of ListBox)).ToList()
    End Function

    Friend Sub DoubleClick(ByVal lbList As ListBox)
        GetType(ListBox).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(lbList, {EventArgs.Empty})
    End Sub

    ' Runs fnAction and answers each window it opens with the next of sButtons, after typing
    ' sFileName into a file dialog's name box; returns "caption: message" for each window.
    Friend Function Answer(ByVal fnAction As Action, ByVal sFileName As String, ByVal ParamArray sButtons() As String) As List(Of String)
        Dim lstSaid As New List(Of String)
        Dim lstSeen As New List(Of Form)
        Dim lstTimers As New List(Of Timer)
        Dim fnWatch As Action = Nothing
        Dim iTicks As Integer = 0
        Dim fnTick As EventHandler =
            Sub()
                iTicks += 1
                For Each frmX As Form In Application.OpenForms.Cast(Of Form).ToArray()
                    If TypeOf frmX Is configurator Then Continue For
                    ' A window still open long after its answer is closed, so that a fault fails the test, not hangs it.
                    If iTicks > 100 Then frmX.Close() : Continue For
                    If lstSeen.Contains(frmX) OrElse Not frmX.Visible Then Continue For
                    lstSeen.Add(frmX)
                    Dim fldText As FieldInfo = frmX.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    lstSaid.Add(frmX.Text & ": " & If(fldText Is Nothing, "", fldText.GetValue(frmX)))
                    For Each cboName As ComboBox In frmX.Controls.OfType(Of ComboBox)
                        If cboName.GetType() Is GetType(ComboBox) AndAlso cboName.DropDownStyle = ComboBoxStyle.DropDown AndAlso sFileName IsNot Nothing Then cboName.Text = sFileName
                    Next
                    Dim btnAnswer As Button = frmX.Controls.OfType(Of Button).FirstOrDefault(
                        Function(b) b.Visible AndAlso lstSaid.Count <= sButtons.Length AndAlso b.Text.Replace("&", "") = sButtons(lstSaid.Count - 1))
                    ' A busy timer does not tick again, so a fresh one answers what this answer opens.
                    fnWatch()
                    If btnAnswer Is Nothing Then frmX.Close() Else btnAnswer.PerformClick()
                Next
            End Sub
        fnWatch = Sub()
                      Dim tmr As New Timer With {.Interval = 50}
                      AddHandler tmr.Tick, fnTick
                      lstTimers.Add(tmr)
                      tmr.Start()
                  End Sub
        fnWatch()
        Try
            fnAction()
        Finally
            lstTimers.ForEach(Sub(t) t.Dispose())
        End Try
        Return lstSaid
    End Function

End Module
