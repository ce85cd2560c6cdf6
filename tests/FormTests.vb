''' <summary>
''' Checks the frmTextboxes window three ways: its masked boxes reformat raw digits and refuse a
''' letter, its quit button disposes a shown form, and the built program launched under mono is
''' still running after eight seconds.
''' </summary>
Public Class FormTests

    <Fact>
    Public Sub MaskedBoxesTakeAFullEntryInTheirFormatAndRefuseALetter()
        Using form As New frmTextboxes()
            form.mskTele.Text = "5551234567"
            form.mskZip.Text = "123456789"
            form.MaskedTextBox1.Text = "123456789"
            Assert.Equal("(555) 123-4567", form.mskTele.Text)
            Assert.Equal("12345-6789", form.mskZip.Text)
            Assert.Equal("123-45-6789", form.MaskedTextBox1.Text)
            Assert.True(form.MaskedTextBox1.MaskCompleted)

            ' A letter in a digit position is left out, so the mask stays incomplete.
            form.mskZip.Text = "12a45"
            Assert.False(form.mskZip.MaskCompleted)
            Assert.DoesNotContain("a", form.mskZip.Text)
        End Using
    End Sub

    <Fact>
    Public Sub QuitClosesTheWindow()
        Dim form As New frmTextboxes()
        form.Show()
        ' Pumping messages lets the form finish showing before the click, and the close finish
        ' before IsDisposed is read.
        Application.DoEvents()
        form.btnQuit.PerformClick()
        Application.DoEvents()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub TheProgramStartsItsMainWindowAndKeepsRunning()
        Dim exe As String = GetType(frmTextboxes).Assembly.Location
        Using program As Process = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            Try
                ' False means the process outlived the 8000 ms wait, which is the passing case.
                Assert.False(program.WaitForExit(8000))
            Finally
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub
End Class
