' Drives frmMain as a user does. Expected values are worked out by hand from the rules in
' frmMain.vb, for maps of width 5 and height 2 (header seed 5*2 + 5 + 2 = 17).
Public Class FrmMainTests

    ' Sections 1 to 12 of the good map: 1, 2, 3 and 12 present, 4 to 11 absent.
    Private Shared ReadOnly GoodMap As String() = {"3", "5 2", "0",
        "fdors", "wt xq", "12345", "67890",
        "1", "abcde", "5   5",
        "0", "0", "0", "0", "0", "0", "0", "0",
        "1", "11111", "9 9 9"}

    ''' <summary>
    ''' Writes the lines joined by CRLF, plus the given ending, to a new temp file, then runs the
    ''' form on it and removes the file; passing an empty ending leaves the last line without a
    ''' break.
    ''' </summary>
    Private Shared Sub RunMap(ByVal form As frmMain, ByVal lines As String(), Optional ByVal ending As String = vbCrLf)
        Dim path As String = System.IO.Path.GetTempFileName()
        File.WriteAllText(path, String.Join(vbCrLf, lines) & ending)
        form.txtFileName.Text = path
        form.btnRun.PerformClick()
        ' PerformClick runs the Click handler before it returns, so the form has finished reading
        ' the file before it is deleted.
        File.Delete(path)
    End Sub

    Private Shared Function Section(ByVal form As frmMain, ByVal number As Integer) As CheckBox
        ' Finds the check box by its control name among the panel's children only, so section
        ' boxes must sit directly in pnlSections.
        Return DirectCast(form.pnlSections.Controls("ckbSection" & number), CheckBox)
    End Function

    Private Shared Sub AssertGoodMapMarks(ByVal form As frmMain)
        For number As Integer = 1 To 12
            ' Matches GoodMap, where sections 1 to 3 and 12 hold data and 4 to 11 are a single 0.
            Dim present As Boolean = number <= 3 OrElse number = 12
            Assert.Equal(present, Section(form, number).Checked)
            Assert.Equal(If(present, Color.Black, Color.Blue), Section(form, number).ForeColor)
        Next
    End Sub

    <Fact>
    Public Sub StartPutsTheVersionInTheTitle()
        Using form As New frmMain
            ' Showing the form creates its handle and raises Load before the title is read.
            form.Show()
            Assert.Equal("MAP Checksum Generator - 1.0.0", form.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RunShowsHeaderSectionsAndChecksums()
        Using form As New frmMain
            form.Show()
            RunMap(form, GoodMap)
            Assert.Equal("3", form.lblVersion.Text)
            ' The lines of GoodMap hold 55 characters, plus 21 CRLF pairs of 2 bytes each, giving
            ' 97.
            Assert.Equal("97", form.lblFileSize.Text)
            Assert.Equal("5  x 2", form.lblMapSize.Text)
            ' 17 + terrain (2+6+3+7+4 + 1+5+0-1-1 = 26) + section 3 (65+66+67+68+69 + 21+21 = 377)
            ' + section 12 (5*17 + 3*25 = 160) = 580
            Assert.Equal("580", form.txtGenSum.Text)
            Assert.Equal("2139", form.txtCheckSum.Text)
            AssertGoodMapMarks(form)

            ' The last character counts too when no line break follows it.
            RunMap(form, GoodMap, "")
            ' Without the final CRLF the file is 2 bytes shorter, but the generated sum stays the
            ' same.
            Assert.Equal("580", form.txtGenSum.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RunReportsAFileItCannotReadAndKeepsTheWindow()
        Using form As New frmMain
            form.Show()
            Dim messages As Integer = 0
            ' The Windows Forms timer ticks on the UI thread while the error dialog's modal loop
            ' runs inside PerformClick, so it can close the dialog and let the click return.
            Using closer As New Timer With {.Interval = 100}
                AddHandler closer.Tick,
                    Sub()
                        ' ToList takes a snapshot first, because closing a form changes OpenForms
                        ' during the loop.
                        For Each shown As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f IsNot form).ToList()
                            messages += 1
                            shown.Close()
                        Next
                    End Sub
                closer.Start()
                ' An empty file name gives the form a file it cannot read.
                form.txtFileName.Text = ""
                form.btnRun.PerformClick()
            End Using
            Assert.Equal(1, messages)
            Assert.False(form.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub CloseClosesTheWindow()
        ' No Using block here, because closing a shown, non-modal form disposes it, which the
        ' assert checks.
        Dim form As New frmMain
        form.Show()
        form.cmdClose.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub RunMarksFaultySectionsAndClearsThemOnTheNextRun()
        Using form As New frmMain
            form.Show()
            RunMap(form, {"3", "5 2", "0",
                "fffff", "fffff", "12345", "12345",
                "1", "abcd", "5   5",
                "1", "11111", "11111", "",
                "0", "0", "0", "0", "0", "0", "0", "0",
                "1", "zzzzz", "zzzzz"})
            ' 17 + terrain 20 + section 3 (266 + 42) + section 4 (170); section 13 is left out.
            Assert.Equal("515", form.txtGenSum.Text)
            Assert.Equal("2074", form.txtCheckSum.Text)
            Assert.Equal(Color.Red, Section(form, 3).ForeColor)
            Assert.True(Section(form, 4).Checked)
            Assert.Equal(Color.DarkRed, Section(form, 4).ForeColor)
            For number As Integer = 5 To 12
                Assert.False(Section(form, number).Checked)
                Assert.Equal(Color.Blue, Section(form, number).ForeColor)
            Next

            ' A good run afterwards must reset the red and dark red marks left by the faulty map.
            RunMap(form, GoodMap)
            AssertGoodMapMarks(form)
        End Using
    End Sub

End Class
