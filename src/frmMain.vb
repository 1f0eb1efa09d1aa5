''' <summary>
''' Checks a text map file and computes a checksum for it from a single form. The browse button
''' fills the file-name box, and the run button reads the whole file and walks it one character at a
''' time. It uses the line count, the map size from line two and the header characters to decide
''' which of up to twelve sections each character belongs to. Each section's check box is checked,
''' cleared or coloured to show whether that section was found and whether its lines had the
''' expected width and count. Both check-box helpers find a box only by its numeric Tag inside the
''' section panel.
''' </summary>
Public Class frmMain


    Private Sub btnRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRun.Click
        Dim II As Integer

        Dim AscCodeDec As Integer
        Dim Ch As String
        Dim Ln As Integer = 0
        Dim MapHeight As Integer
        Dim ModLN As Integer
        Dim LineCount As Integer = 1
        Dim Sum As Integer = 0
        Dim MapWidth As Integer
        Dim TestData As Boolean = False
        Dim Section As Integer = 0
        Dim DataItem As Integer = 0
        Dim Cols As Integer = 0
        Dim VersionNumber As Integer
        Dim strSize As String = ""
        Dim sFileName As String

        sFileName = txtFileName.Text
        ' load contents of user defined file into string text variable


        Dim sMapText As String
        ' If the read fails, the error is shown and the handler returns before any label, box or
        ' total is touched.
        Try
            sMapText = My.Computer.FileSystem.ReadAllText(sFileName)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try
        Ln = Len(sMapText)
        Me.lblFileSize.Text = Ln.ToString
        ' All twelve boxes are reset first, because the scan only changes the boxes of sections it
        ' actually reaches.
        For II = 1 To 12
            Call SetCheckBox(II, False)
            Call SetCheckBoxForeColor(II, Color.Black)
        Next


        ' Set progress bar max value here
        pbRun.Maximum = Ln
        ' work out what To make the modulo here
        ' Roughly, 1000 modulo is good For 50K+ files
        ModLN = Math.Log10(Math.Max(Ln, 1))
        ' Assigning Log10 to an Integer rounds it, so a 50,000-character file gives 4.699, then 5,
        ' then 10^2 = 100, and a 500-character file gives 3, then 10^0 = 1.
        ModLN = Math.Pow(10, ModLN - 3)
        If ModLN < 1 Then
            ModLN = 1
        End If
        For II = 1 To Ln
            ' track progress of line count
            ' Read character from string to get count of loop

            Ch = Mid(sMapText, II, 1)
            AscCodeDec = Asc(Ch)
            ' Cols counts every code above 20, spaces included but not CR or LF, and is compared
            ' with MapWidth at each CR.
            If AscCodeDec > 20 Then
                Cols = Cols + 1
            End If
            Select Case LineCount
                Case 1
                    ' Each printable character on line one overwrites the version, so the last one
                    ' wins. A non-digit makes Convert.ToInt32 throw.
                    If AscCodeDec > 32 Then
                        VersionNumber = Convert.ToInt32(Ch)
                        Me.lblVersion.Text = Ch
                    End If
                Case 2
                    ' The space or CR is appended before parsing. Convert.ToInt32 accepts trailing
                    ' white space, so "10 " gives 10 and "8" followed by CR gives 8.
                    strSize = strSize & Ch
                    If Ch = " " Then

                        MapWidth = Convert.ToInt32(strSize)
                        strSize = ""
                    ElseIf AscCodeDec = 13 Then
                        MapHeight = Convert.ToInt32(strSize)
                        Me.lblMapSize.Text = MapWidth.ToString & "  x " & MapHeight.ToString
                        ' The sum is seeded from the size, so a 10 x 8 map starts at 80 + 10 + 8 =
                        ' 98.
                        Sum = MapWidth * MapHeight + MapWidth + MapHeight
                    End If

                Case 3
                ' SKIP
                Case Is >= 4
                    If LineCount > 3 And LineCount < 4 + MapHeight Then

                        ' data mode #1

                        Select Case Section
                            Case Is = 1
                            Case Else
                                Section = 1
                                DataItem = 0
                                ckbSection1.Checked = True
                                ckbSection1.ForeColor = Color.Black
                        End Select
                    ElseIf LineCount >= 4 + MapHeight And LineCount < 4 + (2 * MapHeight) Then

                        ' data mode #2

                        Select Case Section
                            Case Is = 2
                            Case Else
                                Section = 2
                                DataItem = 0
                                ckbSection2.Checked = True
                                ckbSection2.ForeColor = Color.Black
                                ' Setting TestData here lets the first printable character after
                                ' section 2's lines be read as section 3's header.
                                TestData = True
                        End Select
                    ElseIf TestData = True And AscCodeDec > 20 Then

                        ' Marks the finished section dark red when more than MapHeight + 1 line ends
                        ' were counted in it.
                        If DataItem > (MapHeight + 1) Then
                            Call SetCheckBoxForeColor(Section, Color.DarkRed)
                        End If
                        TestData = False


                        ' A section's first printable character decides its state. "1" marks it
                        ' present and reads MapHeight lines. Anything else marks it absent in blue and
                        ' leaves TestData set, so the next printable character opens the following
                        ' section.
                        If Ch = "1" Then
                            DataItem = 0
                            Cols = 0
                            Section = Section + 1
                            If Section > 2 Then
                                Call SetCheckBox(Section, True)
                                Call SetCheckBoxForeColor(Section, Color.Black)
                            End If

                        Else
                            Section = Section + 1
                            DataItem = 0
                            If Section > 12 Then
                                Exit For
                            End If
                            TestData = True
                            If Section > 2 Then
                                Call SetCheckBox(Section, False)
                                Call SetCheckBoxForeColor(Section, Color.Blue)


                            End If

                        End If
                    End If
            End Select

            ' LF advances both line counters. Once DataItem passes MapHeight, the section is taken
            ' as finished and the next printable character is treated as a header.
            If AscCodeDec = 10 Then
                LineCount = LineCount + 1
                DataItem = DataItem + 1
                pbRun.Value = II
                If DataItem > MapHeight Then
                    TestData = True
                End If
            ElseIf DataItem = 0 And Section > 2 Then

            ElseIf AscCodeDec = 13 Then
                ' Every data line must hold exactly MapWidth characters above code 20, counted up
                ' to its CR.
                If Not Cols = MapWidth And Section > 0 And Section < 13 Then
                    Call SetCheckBoxForeColor(Section, Color.Red)
                End If
                Cols = 0
            Else
                ' Only characters other than LF and CR reach this point. Characters on the opening
                ' line of section 3 or later, while DataItem is still 0, fall into the empty
                ' branch above and are neither width-checked nor summed.
                Select Case Section
                    Case Is = 1
                        ' Section 1 letters carry fixed weights, spaces add nothing, and "x" or
                        ' any other character subtracts one. For example, the row "fw x" adds 2 +
                        ' 1 + 0 - 1 = 2.
                        Select Case Ch
                            Case Is = "f"
                                Sum = Sum + 2
                            Case Is = "d"
                                Sum = Sum + 6
                            Case Is = "o"
                                Sum = Sum + 3
                            Case Is = "r"
                                Sum = Sum + 7
                            Case Is = "s"
                                Sum = Sum + 4
                            Case Is = "w"
                                Sum = Sum + 1
                            Case Is = "t"
                                Sum = Sum + 5
                            Case Is = " "
                            Case Is = "x"
                                Sum = Sum - 1
                            Case Else
                                Sum = Sum - 1
                        End Select
                    Case 3 To 12
                        ' Sections 3 to 12 add each character's code minus 32, so "A" adds 33.
                        ' Section 2 adds nothing to the sum.
                        If AscCodeDec >= 32 Then
                            Sum = Sum + (AscCodeDec - 32)
                        End If
                End Select
                ' DoEvents runs only every ModLN-th character, and only on this branch, keeping
                ' the form responsive without yielding on every character.
                If II Mod ModLN = 0 Then
                    Application.DoEvents()
                End If
            End If


        Next
        Me.txtGenSum.Text = Sum.ToString
        ' The box above shows the raw sum, and the checksum box shows that sum plus 1559.
        Sum = Sum + 1559
        Me.txtCheckSum.Text = Sum.ToString
        pbRun.Value = pbRun.Maximum


    End Sub


    ''' <summary>
    ''' Scans every control in pnlSections and checks or clears each CheckBox whose Tag equals
    ''' iItem. An item with no matching tag, such as 13, changes nothing.
    ''' </summary>
    Private Sub SetCheckBox(ByVal iItem As Integer, ByVal bValue As Boolean)

        Dim ctrl As Control
        Dim ckb As CheckBox
        Dim iTmp As Integer
        Dim sTmp As String

        For Each ctrl In pnlSections.Controls
            sTmp = ctrl.Tag
            ' Convert.ToInt32 turns an empty Tag into 0, which matches no section, but a
            ' non-numeric Tag in any panel control throws.
            iTmp = Convert.ToInt32(sTmp)
            If iItem = iTmp AndAlso TypeOf ctrl Is CheckBox Then
                ckb = DirectCast(ctrl, CheckBox)
                ckb.Checked = bValue
            End If
        Next ctrl

    End Sub

    ''' <summary>
    ''' Same Tag scan as SetCheckBox, setting only the text colour: black for normal, red for bad
    ''' width, dark red for too many lines and blue for an absent section.
    ''' </summary>
    Private Sub SetCheckBoxForeColor(ByVal iItem As Integer, ByVal clrColor As System.Drawing.Color)

        Dim ctrl As Control
        Dim ckb As CheckBox
        Dim iTmp As Integer
        Dim sTmp As String

        For Each ctrl In pnlSections.Controls
            sTmp = ctrl.Tag
            iTmp = Convert.ToInt32(sTmp)
            If iItem = iTmp AndAlso TypeOf ctrl Is CheckBox Then
                ckb = DirectCast(ctrl, CheckBox)
                ckb.ForeColor = clrColor
            End If
        Next ctrl

    End Sub

    Private Sub cmdBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBrowse.Click
        Dim dlgOpen As New OpenFileDialog

        ' Set the various attributes of the OpenFileDialog
        dlgOpen.InitialDirectory = "."
        ' FilterIndex is one-based, so the value 2 opens the dialog on the map-file filter.
        dlgOpen.Filter = "All Files (*.*)|*.*|Map Files (*.map)|*.map"
        ' 2 = file(*.map),1 = file(*.*)
        dlgOpen.FilterIndex = 2
        dlgOpen.RestoreDirectory = True

        ' Show the dialog and get result. 
        If dlgOpen.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' Dir returns an empty string for a missing path, so only an existing file is copied
            ' into the name box that the run button reads.
            If Dir(dlgOpen.FileName) <> "" Then
                txtFileName.Text = dlgOpen.FileName
            Else
                MsgBox("File not Found: ", MsgBoxStyle.Critical)
            End If


        End If
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The title shows the assembly's major, minor and build numbers.
        Me.Text = "MAP Checksum Generator - " & My.Application.Info.Version.Major.ToString & "." & My.Application.Info.Version.Minor.ToString & "." & My.Application.Info.Version.Build
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
End Class
