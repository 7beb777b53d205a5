''' <summary>
''' Checks the About dialog that the main form's menu opens: it is the only AboutBox1 open, it shows
''' the title and version, and OK disposes it.
''' </summary>
<Collection("Program")>
Public Class AboutTests

    <Fact>
    Public Sub AboutMenuShowsTitleAndVersionAndOkClosesIt()
        Using main As New Ai1.Form1()
            Raise(main.AboutToolStripMenuItem, "OnClick")
            Dim about As Ai1.AboutBox1 = Application.OpenForms.OfType(Of Ai1.AboutBox1)().Single()
            Assert.Equal("Ai1", about.LabelTitle.Text)
            Assert.Equal("Version 1.3.1.0", about.LabelVersion.Text)
            Raise(about.OKButton, "OnClick")
            Assert.True(about.IsDisposed)
        End Using
    End Sub
End Class
