''' <summary>
''' Reads and writes a profile configuration file in an XML layout, mapping each name list box on
''' the configurator's tabs to a group of indexed String entries. Write_Config walks every tab,
''' group box and list box. It writes the user field groups first, then switches once to the event
''' attribute group, and pads each list to a fixed slot count with empty entries. Load_Names
''' reverses this for one list box by scanning lines for an entry name built from the text after the
''' first underscore in the list box name, and it drops empty values. Check_FileIsValid accepts a
''' file when a line carries one of the product markers it recognizes.
''' </summary>
Public Class clsConfig

    'Write profile values to text file


    Protected sHeader As String = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
    ''' <summary>
    ''' The product name "GENERIC" is also one of the markers Check_FileIsValid looks for, so files
    ''' written by Write_Config pass that check.
    ''' </summary>
    Protected sProdInfo As String = Space(4) & "<Configuration version=""0.0"" productname=""GENERIC"" productversion=""1.0"">"
    Protected sRootInfo As String = Space(8) & "<Group name=""Root"" description="""">"
    Protected sCFFEHeader As String = Space(12) & "<Group name=""UserFieldFileNames"" description="""">"
    Protected sEventHeader As String = Space(12) & "<Group name=""EventAttributes"" description="""">"


    Public Sub Load_Names(ByVal sFileName As String, ByRef objList As ListBox)

        Dim sIn As New System.IO.StreamReader(sFileName)
        Dim sLine As String = ""
        Dim iCount As Integer = 0
        Dim sParts() As String

        ' The list box name must contain an underscore, and the text after the first one (for
        ' example "Field" in lst_Field) is the key matched in the file; without an underscore,
        ' sParts(1) is out of range.
        sParts = objList.Name.Split("_"c)

        objList.Items.Clear()

        Try
            Do
                ' ReadLine returns Nothing at end of stream, for example on an empty file, so it
                ' is replaced by an empty string so Contains can still be called.
                sLine = If(sIn.ReadLine, "")
                ' The "Names" exclusion skips the enclosing Group line, whose name also contains
                ' the singular key. For <String name="UserFieldName3" ...>Corn</String> the value
                ' is "Corn", the text between the first ">" and the last "<".
                If sLine.Contains("User" & sParts(1) & "Name") And Not sLine.Contains("User" & sParts(1) & "Names") Then
                    objList.Items.Add(sLine.Substring(sLine.IndexOf(">") + 1, sLine.LastIndexOf("<") - sLine.IndexOf(">") - 1))
                End If

                If sLine.Contains("Event" & sParts(1) & "Name") And Not sLine.Contains("Event" & sParts(1) & "Names") Then
                    objList.Items.Add(sLine.Substring(sLine.IndexOf(">") + 1, sLine.LastIndexOf("<") - sLine.IndexOf(">") - 1))
                End If

                ' Number entries are the ones Write_Config produces for lists whose key contains
                ' "EPA".
                If sLine.Contains("Event" & sParts(1) & "Number") And Not sLine.Contains("Event" & sParts(1) & "Numbers") Then
                    objList.Items.Add(sLine.Substring(sLine.IndexOf(">") + 1, sLine.LastIndexOf("<") - sLine.IndexOf(">") - 1))
                End If

            Loop Until sIn.EndOfStream = True

            iCount = objList.Items.Count

            ' Walks backwards so each removal does not shift the indices still to be checked; this
            ' discards the blank padding slots that Write_Config adds.
            Do While iCount >= 1
                If objList.Items.Item(iCount - 1).ToString = "" Then
                    objList.Items.RemoveAt(iCount - 1)
                End If
                iCount -= 1
            Loop

        Finally
            sIn.Close()
            sIn.Dispose()
        End Try

        ' Reached only when reading succeeds, because an exception leaves the method once the
        ' Finally block has closed the reader.
        FileOpened = sFileName

    End Sub

    Public Function Check_FileIsValid(ByVal sFileName As String) As Boolean

        Dim bIsValid As Boolean = False
        Dim sIn As System.IO.StreamReader
        Dim sLine As String = ""

        sIn = New System.IO.StreamReader(sFileName)
        ' Stops at the first line holding a product marker, or at end of stream. sLine then holds
        ' either the match or the last line, so the test below tells the two cases apart.
        Do
            sLine = If(sIn.ReadLine, "")
        Loop Until sIn.EndOfStream = True Or sLine.Contains("EZ-Guide 500") Or sLine.Contains("EZGuide 500") Or _
        sLine.Contains("GENERIC") Or sLine.Contains("EZ-Guide 250")

        sIn.Close()
        sIn.Dispose()

        If sLine.Contains("EZ-Guide 500") Or sLine.Contains("EZGuide 500") Or sLine.Contains("GENERIC") _
        Or sLine.Contains("EZ-Guide 250") Then bIsValid = True

        Return bIsValid

    End Function

    Public Sub Write_Config(ByVal sFileName As String)

        If Not sFileName.Contains("_ezg_profile.cfg") Then
            ' A name without the suffix loses its last four characters, taken as a dot plus
            ' extension, so "farm.cfg" becomes "farm_ezg_profile.cfg".
            sFileName = Left(sFileName, Len(sFileName) - 4) & "_ezg_profile.cfg"
        End If


        Dim sOut As New System.IO.StreamWriter(sFileName)
        Dim sParts(0) As String
        Dim iCount As Integer = 0
        Dim lbList As ListBox
        Dim sNamesString As String = ""
        Dim sStringBefore As String
        Dim sStringAfter As String
        Dim sNameString As String = ""
        Dim sGroupClosing As String
        Dim sClosing As String
        Dim sHeaders As String = ""
        Dim bSwitched As Boolean = False
        Dim iMax As Integer = 0

        sStringBefore = " description="""" length=""40"" default="""">"
        sStringAfter = "</String>"
        sGroupClosing = "</Group>"
        sClosing = Space(4) & "</Configuration>"

        sOut.WriteLine(sHeader)
        sOut.WriteLine(sProdInfo)
        sOut.WriteLine(sRootInfo)

        ' Tabs are visited in control order. The first tab whose Tag is not "User" closes the user
        ' group and opens the event group, and bSwitched makes this happen only once.
        For Each tabX As TabPage In configurator.tabTabs.Controls

            If tabX.Tag = "User" Then

                sOut.WriteLine(sCFFEHeader)

            Else
                If Not bSwitched Then
                    sOut.WriteLine(Space(12) & sGroupClosing)
                    sOut.WriteLine(sEventHeader)
                    bSwitched = True
                End If
            End If

            For Each ControlX As Control In tabX.Controls

                If TypeOf ControlX Is GroupBox Then

                    For Each GroupControl As Control In ControlX.Controls

                        If TypeOf GroupControl Is ListBox Then

                            lbList = GroupControl

                            sParts = lbList.Name.Split("_"c)

                            ' Field lists get 60 slots; every other list gets 20.
                            If sParts(1) = "Field" Then
                                iMax = 60
                            Else
                                iMax = 20
                            End If

                            ' Keys containing "EPA" are written as Number entries and others as
                            ' Name entries. The prefix comes from the list box Tag, giving names
                            ' such as UserFieldName0.
                            If sParts(1).Contains("EPA") Then
                                sNamesString = "<Group name=""" & lbList.Tag & sParts(1) & "Numbers" & Chr(34) & " description=" & Chr(34) & Chr(34) & ">"
                                sNameString = "<String name=""" & lbList.Tag & sParts(1) & "Number"

                            Else

                                sNamesString = "<Group name=""" & lbList.Tag & sParts(1) & "Names" & Chr(34) & " description=" & Chr(34) & Chr(34) & ">"
                                sNameString = "<String name=""" & lbList.Tag & sParts(1) & "Name"

                            End If

                            sOut.WriteLine(Space(16) & sNamesString)

                            For iCount = 0 To lbList.Items.Count - 1

                                sOut.WriteLine(Space(20) & sNameString & iCount & Chr(34) & sStringBefore & lbList.Items.Item(iCount).ToString & sStringAfter)

                            Next

                            ' Pads with empty entries up to iMax, so a Field list of 3 items
                            ' writes indices 3 through 59 empty; a list already at or above iMax
                            ' gets no padding.
                            For iCount = lbList.Items.Count To iMax - 1
                                sOut.WriteLine(Space(20) & sNameString & iCount & Chr(34) & sStringBefore & sStringAfter)
                            Next

                            sOut.WriteLine(Space(16) & sGroupClosing)

                        End If

                    Next

                End If

            Next

        Next

        ' Closes the event group opened inside the tab loop.
        sOut.WriteLine(Space(12) & sGroupClosing)  'Close group for event attributes
        sOut.WriteLine(Space(8) & sGroupClosing) 'Close group for root
        sOut.WriteLine(sClosing)
        sOut.Close()
        sOut.Dispose()

        MsgBox("File successfully saved!", MsgBoxStyle.Information, "EZ-Guide Name Tool")

    End Sub

    Public Sub Write_Headers(ByVal sFileName As String)

        If Not sFileName.Contains("_ezg_profile.cfg") Then
            sFileName = Left(sFileName, Len(sFileName) - 4) & "_ezg_profile.cfg"
        End If

        ' Opening without append creates the file or truncates it, leaving it empty.
        Dim sout As New System.IO.StreamWriter(sFileName)

        sout.Close()
        sout.Dispose()

    End Sub

    Public Sub Write_Footers(ByVal sFileName As String)

        ' Append mode puts the opening lines after whatever the file already holds; the path is
        ' used as given, with no suffix added.
        Dim sOut As New System.IO.StreamWriter(sFileName, True)

        sOut.WriteLine(sHeader)
        sOut.WriteLine(sProdInfo)
        sOut.WriteLine(sRootInfo)

        sOut.Close()
        sOut.Dispose()

    End Sub


End Class
