' Builds signature pictures and looks up player stats for one form. The nickname, map and kit
' handlers each copy the chosen sig box's current image and call ClearSigArea to paint one band
' back from the sig's picture file. They then draw fresh text there and put the copy back in the
' box, so edits pile up on one picture while each band keeps only its latest text. The selectsig
' combo picks which of sig1, sig2 and sig3 they touch, and savesig writes that box's image out as
' a JPEG. getstats loads a stats page into WebBrowser1 for the typed name, and Button6 reads a
' total score out of web's text.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the loading indicator and, for each checked platform option, sends WebBrowser1 to that
    ''' platform's stats page with the typed name appended to the path.
    ''' </summary>
    Private Sub getstats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles getstats.Click
        loading.Visible = True
        If pc.Checked = True Then
            WebBrowser1.Navigate("http://bfbc2.elxx.net/stats/pc/" & statsusernamesearch.Text)
        End If

        If ps3.Checked = True Then
            WebBrowser1.Navigate("http://bfbc2.elxx.net/stats/ps3/" & statsusernamesearch.Text)
        End If

        If xbox360.Checked = True Then
            WebBrowser1.Navigate("http://bfbc2.elxx.net/stats/360/" & statsusernamesearch.Text)
        End If


        statsusername.Text = "User Name: " & statsusernamesearch.Text
        If statsusernamesearch.Text = "" Then
            MsgBox("Please Enter A User Name")
            Exit Sub
        Else
        End If
    End Sub

    ''' <summary>
    ''' Each change draws onto the picture as it stands, after the nickname's band is put back from
    ''' the sig's own picture, so the earlier nickname is gone and the map and kit stay. Nothing
    ''' happens unless the combo holds exactly "Sig1", "Sig2" or "Sig3".
    ''' </summary>
    Private Sub NickNameChange_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NickNameChange.TextChanged
        If selectsig.Text = "Sig1" Then
            ' The new Bitmap is a copy of the shown image, so all drawing happens off screen and
            ' the box only changes when the copy is assigned back below.
            Dim sig As New Bitmap(sig1.Image)
            Dim graphic As Graphics = Graphics.FromImage(sig)
            ' The band from x 10 to 400 and y 10 to 30 is restored first; without this the new
            ' nickname would be drawn over the old one.
            ClearSigArea(sig1, graphic, New Rectangle(10, 10, 390, 20))

            graphic.DrawString(NickNameChange.Text, New Font("Arial", 12, FontStyle.Regular), Brushes.Black, 10, 10)
            sig1.Image = sig
            graphic.Dispose()
        End If
        If selectsig.Text = "Sig2" Then
            Dim sig As New Bitmap(sig2.Image)
            Dim graphic As Graphics = Graphics.FromImage(sig)
            ClearSigArea(sig2, graphic, New Rectangle(10, 10, 390, 20))

            graphic.DrawString(NickNameChange.Text, New Font("Arial", 12, FontStyle.Regular), Brushes.Black, 10, 10)
            sig2.Image = sig
            graphic.Dispose()
        End If
        If selectsig.Text = "Sig3" Then
            Dim sig As New Bitmap(sig3.Image)
            Dim graphic As Graphics = Graphics.FromImage(sig)
            ClearSigArea(sig3, graphic, New Rectangle(10, 10, 390, 20))

            graphic.DrawString(NickNameChange.Text, New Font("Arial", 12, FontStyle.Regular), Brushes.Black, 10, 10)
            sig3.Image = sig
            graphic.Dispose()
        End If
    End Sub


    ''' <summary>
    ''' Saves the selected sig as C:\ plus the name box text plus .jpg and asks before replacing a
    ''' file already there. An empty combo stops with a message, and any text other than Sig1, Sig2
    ''' or Sig3 writes nothing.
    ''' </summary>
    Private Sub savesig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles savesig.Click

        If selectsig.Text = "" Then
            MsgBox("Please Select A Sig")
            Exit Sub
        End If
        Dim savesigloc As String = "C:\" & savesigname.Text & ".jpg"
        If System.IO.File.Exists(savesigloc) Then
            Dim answer As Integer
            ' The Yes/No result is compared with vbYes; No leaves the old file in place and
            ' returns before any save.
            answer = MsgBox("Are You Sure You Want To Overwrite Old Sig?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Front Page")
            If answer = vbYes Then
                ' The old file is removed so that the save below creates a fresh one at the same
                ' path.
                System.IO.File.Delete(savesigloc)
            Else
                Exit Sub
            End If
        End If

        Dim loaded As Image
        If selectsig.Text = "Sig1" Then
            sig1.Image.Save(savesigloc, Imaging.ImageFormat.Jpeg)

            loaded = Image.FromFile(savesigloc)
            loaded.Dispose()
            MsgBox("Save Succesful")

        End If

        If selectsig.Text = "Sig2" Then

            sig2.Image.Save(savesigloc, Imaging.ImageFormat.Jpeg)

            loaded = Image.FromFile(savesigloc)
            loaded.Dispose()
            MsgBox("Save Succesful")

        End If

        If selectsig.Text = "Sig3" Then
            sig3.Image.Save(savesigloc, Imaging.ImageFormat.Jpeg)

            loaded = Image.FromFile(savesigloc)
            loaded.Dispose()
            MsgBox("Save Succesful")

        End If

    End Sub

    ''' <summary>
    ''' Puts an area of the sig's own picture, read again from its file, back onto the copy that
    ''' graphic draws on, so that the text drawn there before is gone.
    ''' </summary>
    Private Sub ClearSigArea(ByVal sig As PictureBox, ByVal graphic As Graphics, ByVal area As Rectangle)
        ' ReadAllBytes loads the whole file, so the image is decoded from a MemoryStream rather
        ' than from the file itself; ImageLocation must name a readable image file or this throws.
        Using original As Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(sig.ImageLocation)))
            ' Passing the same rectangle as source and destination copies the band pixel for pixel
            ' onto its own place, e.g. (280, 45, 120, 20) restores x 280 to 400 and y 45 to 65.
            graphic.DrawImage(original, area, area, GraphicsUnit.Pixel)
        End Using
    End Sub


    ''' <summary>
    ''' Writes the chosen map into the band at (280, 45), then the map heading at (280, 35); an
    ''' empty combo only shows a message.
    ''' </summary>
    Private Sub FavMap_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FavMap.SelectedIndexChanged

        If selectsig.Text = "" Then
            MsgBox("Please Select Sig")
            Exit Sub
        End If

        If selectsig.Text = "Sig1" Then
            Dim sig As New Bitmap(sig1.Image)
            Dim graphic As Graphics = Graphics.FromImage(sig)
            ClearSigArea(sig1, graphic, New Rectangle(280, 45, 120, 20))

            graphic.DrawString(FavMap.Text, New Font("Arial", 12, FontStyle.Regular), Brushes.Black, 280, 45)
            sig1.Image = sig
            graphic.Dispose()
        End If
        If selectsig.Text = "Sig2" Then
            Dim sig As New Bitmap(sig2.Image)
            Dim graphic As Graphics = Graphics.FromImage(sig)
            ClearSigArea(sig2, graphic, New Rectangle(280, 45, 120, 20))

            graphic.DrawString(FavMap.Text, New Font("Arial", 12, FontStyle.Regular), Brushes.Black, 280, 45)
            sig2.Image = sig
            graphic.Dispose()
        End If
        If selectsig.Text = "Sig3" Then
            Dim sig As New Bitmap(sig3.Image)
            Dim graphic As Graphics = Graphics.FromImage(sig)
            ClearSigArea(sig3, graphic, New Rectangle(280, 45, 120, 20))

            graphic.DrawString(FavMap.Text, New Font("Arial", 12, FontStyle.Regular), Brushes.Black, 280, 45)
            sig3.Image = sig
            graphic.Dispose()
        End If

        ' The heading is drawn after the clear because its lower part can fall inside the band
        ' restored from y 45 down and would otherwise be wiped. It has no clear of its own and is
        ' drawn again at the same spot on every change.
        If selectsig.Text = "Sig1" Then
            Dim sig As New Bitmap(sig1.Image)
            Dim graphic As Graphics = Graphics.FromImage(sig)

            graphic.DrawString("Favriote Map", New Font("Arial", 10, FontStyle.Regular), Brushes.Black, 280, 35)
            sig1.Image = sig
            graphic.Dispose()
        End If
        If selectsig.Text = "Sig2" Then
            Dim sig As New Bitmap(sig2.Image)
            Dim graphic As Graphics = Graphics.FromImage(sig)

            graphic.DrawString("Favriote Map", New Font("Arial", 10, FontStyle.Regular), Brushes.Black, 280, 35)
            sig2.Image = sig
            graphic.Dispose()
        End If

        If selectsig.Text = "Sig3" Then
            Dim sig As New Bitmap(sig3.Image)
            Dim graphic As Graphics = Graphics.FromImage(sig)

            graphic.DrawString("Favriote Map", New Font("Arial", 10, FontStyle.Regular), Brushes.Black, 280, 35)
            sig3.Image = sig
            graphic.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Follows the same steps as the map handler one row lower: it clears x 280 to 400 by y 75 to
    ''' 95, writes the kit text at (280, 75), then writes the kit heading at (280, 65).
    ''' </summary>
    Private Sub favkit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles favkit.SelectedIndexChanged

        If selectsig.Text = "" Then
            MsgBox("Please Select Sig")
            Exit Sub
        End If
        If selectsig.Text = "Sig1" Then
            Dim sig As New Bitmap(sig1.Image)
            Dim graphic As Graphics = Graphics.FromImage(sig)
            ClearSigArea(sig1, graphic, New Rectangle(280, 75, 120, 20))

            graphic.DrawString(favkit.Text, New Font("Arial", 12, FontStyle.Regular), Brushes.Black, 280, 75)
            sig1.Image = sig
            graphic.Dispose()
        End If
        If selectsig.Text = "Sig2" Then
            Dim sig As New Bitmap(sig2.Image)
            Dim graphic As Graphics = Graphics.FromImage(sig)
            ClearSigArea(sig2, graphic, New Rectangle(280, 75, 120, 20))

            graphic.DrawString(favkit.Text, New Font("Arial", 12, FontStyle.Regular), Brushes.Black, 280, 75)
            sig2.Image = sig
            graphic.Dispose()
        End If
        If selectsig.Text = "Sig3" Then
            Dim sig As New Bitmap(sig3.Image)
            Dim graphic As Graphics = Graphics.FromImage(sig)
            ClearSigArea(sig3, graphic, New Rectangle(280, 75, 120, 20))

            graphic.DrawString(favkit.Text, New Font("Arial", 12, FontStyle.Regular), Brushes.Black, 280, 75)
            sig3.Image = sig
            graphic.Dispose()
        End If
        ' The kit heading goes on after the clear for the same reason as the map heading, since
        ' the band restored from y 75 may cut its lower part.
        If selectsig.Text = "Sig1" Then
            Dim sig As New Bitmap(sig1.Image)
            Dim graphic As Graphics = Graphics.FromImage(sig)

            graphic.DrawString("Favriote Kit", New Font("Arial", 10, FontStyle.Regular), Brushes.Black, 280, 65)
            sig1.Image = sig
            graphic.Dispose()
        End If
        If selectsig.Text = "Sig2" Then
            Dim sig As New Bitmap(sig2.Image)
            Dim graphic As Graphics = Graphics.FromImage(sig)

            graphic.DrawString("Favriote Kit", New Font("Arial", 10, FontStyle.Regular), Brushes.Black, 280, 65)
            sig2.Image = sig
            graphic.Dispose()
        End If
        If selectsig.Text = "Sig3" Then
            Dim sig As New Bitmap(sig3.Image)
            Dim graphic As Graphics = Graphics.FromImage(sig)

            graphic.DrawString("Favriote Kit", New Font("Arial", 10, FontStyle.Regular), Brushes.Black, 280, 65)
            sig3.Image = sig
            graphic.Dispose()
        End If
    End Sub


    ''' <summary>
    ''' Reads the number that follows the total score label in web's text and shows it in
    ''' statsscore; if the label is absent the label text stays unchanged.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim Find As Object = "SCORE"
        ' Only the total score's label, in any case, enters this branch; the labels of the team,
        ' squad, objective and vehicle scores do not.
        If Regex.IsMatch(web.Text, TotalScoreLabel, RegexOptions.IgnoreCase) Then
            ' Pos is the 1-based position of that label.
            Dim Pos As Object = Regex.Match(web.Text, TotalScoreLabel, RegexOptions.IgnoreCase).Index + 1
            ' Mid starts Len(Find) plus one characters past Pos, skipping five characters and one
            ' more, whatever length the matched label has. Val then reads the leading number,
            ' skipping spaces and stopping at the first non-numeric character, and gives 0 if
            ' there is none. For text "SCORE: 1234" at the start, Pos is 1, Mid starts at 7 giving
            ' " 1234", and Number is 1234.
            Dim Number As Object = Val(Mid(web.Text, Pos + Len(Find) + 1))
            statsscore.Text = "Total Score " & Number
        End If

    End Sub


End Class
