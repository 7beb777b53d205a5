''' <summary>
''' Checks the signature images. The page buttons pick which set of three sigs the PictureBoxes
''' load, and the nickname, favourite map and kit are drawn onto the sig named in selectsig. Blank
''' reads pixels to tell an empty area from drawing. Saving writes a 400 by 100 JPEG named from
''' savesigname and asks before it overwrites.
''' </summary>
<Collection("Program")>
Public Class SignatureTests

    ''' <summary>
    ''' True when every pixel in the box has brightness of at least 0.5; for example, x 280, y 35,
    ''' width 110 and height 60 scan x 280 to 389 and y 35 to 94, and a single dark pixel gives
    ''' False.
    ''' </summary>
    Private Shared Function Blank(ByVal sig As Image, ByVal x As Integer, ByVal y As Integer, ByVal width As Integer, ByVal height As Integer) As Boolean
        ' Copying into a Bitmap gives GetPixel, which the Image type lacks.
        Dim picture As New Bitmap(sig)
        For Each pointX As Integer In Enumerable.Range(x, width)
            For Each pointY As Integer In Enumerable.Range(y, height)
                If picture.GetPixel(pointX, pointY).GetBrightness() < 0.5 Then Return False
            Next
        Next
        Return True
    End Function

    <Fact>
    Public Sub PagesPickTheSigSetAndTheNicknameMapAndKitAreDrawnOnTheChosenSig()
        NewPlaces()
        Using main As Ai1.Form1 = Started()
            For Each page As RadioButton In {main.page3, main.page1}
                Dim before As Image() = {main.sig1.Image, main.sig2.Image, main.sig3.Image}
                page.Checked = True
                ' The new images arrive after the click, so the loop waits until all three
                ' PictureBoxes hold a different Image object.
                Pump(Function() main.sig1.Image IsNot before(0) AndAlso main.sig2.Image IsNot before(1) AndAlso main.sig3.Image IsNot before(2))
            Next
            ' page1 is picked last, so its images come from the program's images folder.
            Assert.Equal({Folder & "\images\sig1.jpg", Folder & "\images\sig2.jpg", Folder & "\images\sig3.jpg"}, {main.sig1.ImageLocation, main.sig2.ImageLocation, main.sig3.ImageLocation})
            Assert.Equal(New Size(400, 100), main.sig1.Image.Size)
            ' Picking a map before a sig is chosen only shows a prompt.
            Assert.Equal({"Please Select Sig"}, Answering(Sub() main.FavMap.SelectedIndex = 0))
            main.selectsig.Text = "Sig1"
            main.NickNameChange.Text = "Ace"
            ' The nickname is drawn at the top left, and the right-hand area stays empty until a
            ' map and kit are chosen.
            Assert.False(Blank(main.sig1.Image, 10, 10, 30, 15))
            Assert.True(Blank(main.sig1.Image, 280, 35, 110, 60))
            main.FavMap.SelectedIndex = 1
            main.favkit.SelectedIndex = 2
            ' The map and kit are drawn as two rows in the right-hand area, and sig2 stays fully
            ' light because only Sig1 was chosen.
            Assert.False(Blank(main.sig1.Image, 280, 45, 100, 15))
            Assert.False(Blank(main.sig1.Image, 280, 75, 60, 15))
            Assert.True(Blank(main.sig2.Image, 0, 0, 400, 100))
            Raise(main.clearsig, "OnClick")
            ' clearsig empties the chosen sig's PictureBox.
            Assert.Null(main.sig1.Image)
        End Using
    End Sub

    <Fact>
    Public Sub ANewNicknameMapOrKitReplacesTheOldOneOnTheSig()
        NewPlaces()
        Using main As Ai1.Form1 = Started()
            main.selectsig.Text = "Sig1"
            main.NickNameChange.Text = "Ace Of Spades"
            main.NickNameChange.Text = "Ace"
            main.FavMap.SelectedIndex = 3
            main.FavMap.SelectedIndex = 1
            main.favkit.SelectedIndex = 3
            main.favkit.SelectedIndex = 2
            ' After the longer nickname, map and kit are replaced, the areas that only their extra
            ' text covered are light again, while the new map row is still drawn.
            Assert.True(Blank(main.sig1.Image, 50, 10, 200, 20))
            Assert.True(Blank(main.sig1.Image, 370, 45, 30, 50))
            Assert.False(Blank(main.sig1.Image, 280, 35, 60, 10))
        End Using
    End Sub

    <Fact>
    Public Sub SaveAsksForASigThenWritesTheJpgAndAsksBeforeOverwriting()
        NewPlaces()
        ' Save writes to C: under savesigname plus .jpg, so the file is deleted before and after
        ' the test.
        Dim saved As String = "C:\ai1-test-sig.jpg"
        File.Delete(saved)
        Using main As Ai1.Form1 = Started()
            main.savesigname.Text = "ai1-test-sig"
            ' With no sig chosen, Save only prompts and writes no file.
            Assert.Equal({"Please Select A Sig"}, Answering(Sub() Raise(main.savesig, "OnClick")))
            Assert.False(File.Exists(saved))
            main.selectsig.Text = "Sig2"
            main.NickNameChange.Text = "Ace"
            Assert.Equal({"Save Succesful"}, Answering(Sub() Raise(main.savesig, "OnClick")))
            Dim written As Date = File.GetLastWriteTimeUtc(saved)
            ' Image.FromFile keeps the file open until disposal, so the Using releases it before
            ' the overwrite.
            Using picture As Image = Image.FromFile(saved)
                Assert.Equal(New Size(400, 100), picture.Size)
            End Using
            Assert.Equal({"Are You Sure You Want To Overwrite Old Sig?"}, Answering(Sub() Raise(main.savesig, "OnClick"), DialogResult.No))
            ' Answering No leaves the file as it was, which the unchanged write time shows.
            Assert.Equal(written, File.GetLastWriteTimeUtc(saved))
            Assert.Equal({"Are You Sure You Want To Overwrite Old Sig?", "Save Succesful"}, Answering(Sub() Raise(main.savesig, "OnClick"), DialogResult.Yes))
        End Using
        File.Delete(saved)
    End Sub
End Class
