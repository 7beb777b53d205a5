' Reads the body text of the page in WebBrowser1 once it finishes loading, copies it into web, and
' writes the value after each known label into its own text box or label. Every label except the
' total score and "Error" is found with a case-insensitive InStr. The total score uses
' TotalScoreLabel's regex, and "Error" uses a case-sensitive whole-word regex that fills
' statsusername with a not-found message. The loading indicator is hidden only after all labels
' have been tried. Four page handlers point the sig picture boxes at numbered images beside the
' executable, and accept loads a chat page from that folder into livechat.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>The total score's label, not the end of another score's label.</summary>
    Private Const TotalScoreLabel As String = "(?<!(Team|Squad|Objective|Vehicle) )SCORE:"

    ''' <summary>
    ''' Every label below is handled the same way: find it, copy the characters after it, past any
    ''' white space that follows the label, up to the next space or line break, and write them to
    ''' one field. A field whose label is absent from the page keeps whatever text it had before.
    ''' </summary>
    Private Sub WebBrowser1_DocumentCompleted(sender As System.Object, e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ' beginPos and currentPos hold one-based character positions into web.Text, the form Mid
        ' reads; each block resets them from its own label, so nothing carries from one block to
        ' the next.
        Dim beginPos As Object
        Dim currentPos As Object
        Dim pageText As String
        Dim searchText As String
        Dim result As Object
        ' InnerText gives the body's text without tags, so labels and values are matched as plain
        ' text.
        pageText = WebBrowser1.Document.Body.InnerText
        ' Every search below reads web.Text rather than pageText, so the parsing works on whatever
        ' the web control holds after this assignment.
        web.Text = pageText

        ' Here searchText only supplies the label length for the offset below; the match itself
        ' uses TotalScoreLabel.
        searchText = "SCORE:"
        ' The match ignores case and skips the end of "Team Score:", "Squad Score:", "Objective
        ' Score:" and "Vehicle Score:", wherever they stand in the page text. When the label is
        ' absent the block is skipped.
        Dim totalScore As Match = Regex.Match(web.Text, TotalScoreLabel, RegexOptions.IgnoreCase)
        ' Match.Index counts from zero while Mid counts from one, which is why the start adds 1;
        ' the InStr blocks need no such step because InStr already returns a one-based position.
        If totalScore.Success Then
            ' The value starts after the label. For example, "SCORE:" found at 10 has length 6,
            ' which gives beginPos 16; white space there is passed over before the value.
            beginPos = totalScore.Index + 1 + Len(searchText)
            ' currentPos walks forward from the start, and until the first non-blank character
            ' beginPos is pushed along with it.
            currentPos = beginPos

            ' A space, tab or line break ends the value.
            While currentPos <= Len(web.Text)
                ' Trim turns any white-space character into "". For the text " 42" followed by a
                ' line break after the label, the space moves both positions on by one, "4" and
                ' "2" move only currentPos, and the line break exits with currentPos two past
                ' beginPos.
                If Mid(web.Text, currentPos, 1).Trim() = "" Then
                    ' A blank after at least one value character ends the value, leaving
                    ' currentPos on that blank, just past the value.
                    If currentPos > beginPos Then Exit While
                    ' A blank before any value character shifts the start, keeping beginPos equal
                    ' to currentPos until the value begins.
                    beginPos = beginPos + 1
                End If
                currentPos = currentPos + 1
            End While

            ' The length is currentPos minus beginPos. At the end of the text the loop stops with
            ' currentPos one past the last character, so the value runs to the end; if only blanks
            ' follow the label, both positions end past the text and Mid returns "", which clears
            ' the field.
            result = Mid(web.Text, beginPos, currentPos - beginPos)
            TextBox1.Text = result
        End If

        searchText = "KILLS:"
        ' InStr returns 0 when the label is absent, which If reads as False; any other position
        ' reads as True.
        If InStr(web.Text, searchText, CompareMethod.Text) Then


            ' InStr runs again for the position, and both calls give the first occurrence, so a
            ' label that appears twice yields only its first value. For example, "KILLS:" at
            ' position 5 gives beginPos 5 + 6 = 11.
            beginPos = InStr(web.Text, searchText, CompareMethod.Text) + Len(searchText)
            currentPos = beginPos

            ' Same scan as the total score block: leading blanks are skipped and the next blank
            ' ends the value.
            While currentPos <= Len(web.Text)
                If Mid(web.Text, currentPos, 1).Trim() = "" Then
                    If currentPos > beginPos Then Exit While
                    beginPos = beginPos + 1
                End If
                currentPos = currentPos + 1
            End While

            result = Mid(web.Text, beginPos, currentPos - beginPos)
            TextBox2.Text = result
        End If
        searchText = "DEATHS:"
        If InStr(web.Text, searchText, CompareMethod.Text) Then


            beginPos = InStr(web.Text, searchText, CompareMethod.Text) + Len(searchText)
            currentPos = beginPos

            While currentPos <= Len(web.Text)
                If Mid(web.Text, currentPos, 1).Trim() = "" Then
                    If currentPos > beginPos Then Exit While
                    beginPos = beginPos + 1
                End If
                currentPos = currentPos + 1
            End While

            result = Mid(web.Text, beginPos, currentPos - beginPos)
            TextBox3.Text = result
        End If
        searchText = "K/D Ratio:"
        If InStr(web.Text, searchText, CompareMethod.Text) Then


            beginPos = InStr(web.Text, searchText, CompareMethod.Text) + Len(searchText)
            currentPos = beginPos

            While currentPos <= Len(web.Text)
                If Mid(web.Text, currentPos, 1).Trim() = "" Then
                    If currentPos > beginPos Then Exit While
                    beginPos = beginPos + 1
                End If
                currentPos = currentPos + 1
            End While

            result = Mid(web.Text, beginPos, currentPos - beginPos)
            TextBox4.Text = result
        End If
        ' "TIME:" matches only where those letters are followed directly by a colon, so "Time per
        ' Life:" further down does not match it.
        searchText = "TIME:"
        If InStr(web.Text, searchText, CompareMethod.Text) Then


            beginPos = InStr(web.Text, searchText, CompareMethod.Text) + Len(searchText)
            currentPos = beginPos

            While currentPos <= Len(web.Text)
                If Mid(web.Text, currentPos, 1).Trim() = "" Then
                    If currentPos > beginPos Then Exit While
                    beginPos = beginPos + 1
                End If
                currentPos = currentPos + 1
            End While

            result = Mid(web.Text, beginPos, currentPos - beginPos)
            TextBox5.Text = result
        End If
        ' Team, Squad, Objective and Vehicle Score all end in "Score:", which is why
        ' TotalScoreLabel excludes them; here each is found with its own prefix.
        searchText = "Team Score:"
        If InStr(web.Text, searchText, CompareMethod.Text) Then


            beginPos = InStr(web.Text, searchText, CompareMethod.Text) + Len(searchText)
            currentPos = beginPos

            While currentPos <= Len(web.Text)
                If Mid(web.Text, currentPos, 1).Trim() = "" Then
                    If currentPos > beginPos Then Exit While
                    beginPos = beginPos + 1
                End If
                currentPos = currentPos + 1
            End While

            result = Mid(web.Text, beginPos, currentPos - beginPos)
            TextBox6.Text = result
        End If
        searchText = "Squad Score:"
        If InStr(web.Text, searchText, CompareMethod.Text) Then


            beginPos = InStr(web.Text, searchText, CompareMethod.Text) + Len(searchText)
            currentPos = beginPos

            While currentPos <= Len(web.Text)
                If Mid(web.Text, currentPos, 1).Trim() = "" Then
                    If currentPos > beginPos Then Exit While
                    beginPos = beginPos + 1
                End If
                currentPos = currentPos + 1
            End While

            result = Mid(web.Text, beginPos, currentPos - beginPos)
            TextBox7.Text = result
        End If
        searchText = "Objective Score:"
        If InStr(web.Text, searchText, CompareMethod.Text) Then


            beginPos = InStr(web.Text, searchText, CompareMethod.Text) + Len(searchText)
            currentPos = beginPos

            While currentPos <= Len(web.Text)
                If Mid(web.Text, currentPos, 1).Trim() = "" Then
                    If currentPos > beginPos Then Exit While
                    beginPos = beginPos + 1
                End If
                currentPos = currentPos + 1
            End While

            result = Mid(web.Text, beginPos, currentPos - beginPos)
            TextBox8.Text = result
        End If

        ' The box numbers do not follow the order of the labels: the vehicle score goes to
        ' TextBox14, while later labels fill TextBox12, 13, 11, 9 and 10.
        searchText = "Vehicle Score:"
        If InStr(web.Text, searchText, CompareMethod.Text) Then


            beginPos = InStr(web.Text, searchText, CompareMethod.Text) + Len(searchText)
            currentPos = beginPos

            While currentPos <= Len(web.Text)
                If Mid(web.Text, currentPos, 1).Trim() = "" Then
                    If currentPos > beginPos Then Exit While
                    beginPos = beginPos + 1
                End If
                currentPos = currentPos + 1
            End While

            result = Mid(web.Text, beginPos, currentPos - beginPos)
            TextBox14.Text = result
        End If

        searchText = "ELO Rating:"
        If InStr(web.Text, searchText, CompareMethod.Text) Then


            beginPos = InStr(web.Text, searchText, CompareMethod.Text) + Len(searchText)
            currentPos = beginPos

            While currentPos <= Len(web.Text)
                If Mid(web.Text, currentPos, 1).Trim() = "" Then
                    If currentPos > beginPos Then Exit While
                    beginPos = beginPos + 1
                End If
                currentPos = currentPos + 1
            End While

            result = Mid(web.Text, beginPos, currentPos - beginPos)
            TextBox12.Text = result
        End If

        searchText = "Score per Minute:"
        If InStr(web.Text, searchText, CompareMethod.Text) Then


            beginPos = InStr(web.Text, searchText, CompareMethod.Text) + Len(searchText)
            currentPos = beginPos

            While currentPos <= Len(web.Text)
                If Mid(web.Text, currentPos, 1).Trim() = "" Then
                    If currentPos > beginPos Then Exit While
                    beginPos = beginPos + 1
                End If
                currentPos = currentPos + 1
            End While

            result = Mid(web.Text, beginPos, currentPos - beginPos)
            TextBox13.Text = result
        End If

        searchText = "Dogtags:"
        If InStr(web.Text, searchText, CompareMethod.Text) Then


            beginPos = InStr(web.Text, searchText, CompareMethod.Text) + Len(searchText)
            currentPos = beginPos

            While currentPos <= Len(web.Text)
                If Mid(web.Text, currentPos, 1).Trim() = "" Then
                    If currentPos > beginPos Then Exit While
                    beginPos = beginPos + 1
                End If
                currentPos = currentPos + 1
            End While

            result = Mid(web.Text, beginPos, currentPos - beginPos)
            TextBox11.Text = result
        End If

        searchText = "Rounds Played:"
        If InStr(web.Text, searchText, CompareMethod.Text) Then


            beginPos = InStr(web.Text, searchText, CompareMethod.Text) + Len(searchText)
            currentPos = beginPos

            While currentPos <= Len(web.Text)
                If Mid(web.Text, currentPos, 1).Trim() = "" Then
                    If currentPos > beginPos Then Exit While
                    beginPos = beginPos + 1
                End If
                currentPos = currentPos + 1
            End While

            result = Mid(web.Text, beginPos, currentPos - beginPos)
            TextBox9.Text = result
        End If

        searchText = "Time per Life:"
        If InStr(web.Text, searchText, CompareMethod.Text) Then


            beginPos = InStr(web.Text, searchText, CompareMethod.Text) + Len(searchText)
            currentPos = beginPos

            While currentPos <= Len(web.Text)
                If Mid(web.Text, currentPos, 1).Trim() = "" Then
                    If currentPos > beginPos Then Exit While
                    beginPos = beginPos + 1
                End If
                currentPos = currentPos + 1
            End While

            result = Mid(web.Text, beginPos, currentPos - beginPos)
            TextBox10.Text = result
        End If
        ' Only the text up to the first blank is kept, so "Last Update: 3 hours ago" puts just "3"
        ' into laststats.
        searchText = "Last Update:"
        If InStr(web.Text, searchText, CompareMethod.Text) Then


            beginPos = InStr(web.Text, searchText, CompareMethod.Text) + Len(searchText)
            currentPos = beginPos

            While currentPos <= Len(web.Text)
                If Mid(web.Text, currentPos, 1).Trim() = "" Then
                    If currentPos > beginPos Then Exit While
                    beginPos = beginPos + 1
                End If
                currentPos = currentPos + 1
            End While

            result = Mid(web.Text, beginPos, currentPos - beginPos)
            laststats.Text = result
        End If
        ' The label includes " in", so for "Next Update: in 2 hours" the scan starts after "in"
        ' and nextstats gets "2".
        searchText = "Next Update: in"
        If InStr(web.Text, searchText, CompareMethod.Text) Then


            beginPos = InStr(web.Text, searchText, CompareMethod.Text) + Len(searchText)
            currentPos = beginPos

            While currentPos <= Len(web.Text)
                If Mid(web.Text, currentPos, 1).Trim() = "" Then
                    If currentPos > beginPos Then Exit While
                    beginPos = beginPos + 1
                End If
                currentPos = currentPos + 1
            End While

            result = Mid(web.Text, beginPos, currentPos - beginPos)
            nextstats.Text = result

        End If

        ' The word "Error", with that case and standing alone, shows this message. The text after
        ' it up to the next space is appended with no separator.
        searchText = "Error"
        ' No RegexOptions are passed, so the match is case-sensitive, and each \b needs a non-word
        ' character or the text's edge beside the word, so "Errors" or "ErrorCode" do not match.
        If Regex.IsMatch(web.Text, "\b" & searchText & "\b") Then


            ' Same zero-to-one-based step as the total score: "Error" at Index 0 gives beginPos 0
            ' + 1 + 5 = 6, the character right after the word.
            beginPos = Regex.Match(web.Text, "\b" & searchText & "\b").Index + 1 + Len(searchText)
            currentPos = beginPos

            ' This scan skips no leading blanks and stops only at a plain space, so tabs and line
            ' breaks count as part of the text. For "Error: not found", beginPos holds ":" and the
            ' next character is a space, so result is ":"; for "Error 404", beginPos already holds
            ' the space and result is empty.
            While currentPos < Len(web.Text)
                If Mid(web.Text, currentPos, 1) = " " Then
                    Exit While
                End If
                currentPos = currentPos + 1
            End While

            result = Mid(web.Text, beginPos, currentPos - beginPos)
            statsusername.Text = "User Name: Sorry We Could Not Find Your Stats" & result

        End If
        ' This runs whether or not any label was found, so the indicator is hidden after every
        ' completed document.
        loading.Visible = False

    End Sub

    ''' <summary>
    ''' The handler acts only when page1 is set, not when it is cleared, so that the pictures load
    ''' once. Page n shows sig(3n-2) to sig(3n); page1 shows sig1 to sig3. The captions stay "Sig1"
    ''' to "Sig3" on every page.
    ''' </summary>
    Private Sub page1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles page1.CheckedChanged
        If Not page1.Checked Then Exit Sub
        signame1.Text = "Sig1"
        signame2.Text = "Sig2"
        signame3.Text = "Sig3"
        ' Application.StartupPath has no trailing separator, so each literal starts with "\" to
        ' join the images folder.
        sig1.ImageLocation = Application.StartupPath + "\images\sig1.jpg"
        sig2.ImageLocation = Application.StartupPath + "\images\sig2.jpg"
        sig3.ImageLocation = Application.StartupPath + "\images\sig3.jpg"

    End Sub

    ''' <summary>
    ''' Same steps as page1 with n = 2: 3×2−2 = 4 up to 3×2 = 6, so the boxes show sig4 to sig6.
    ''' </summary>
    Private Sub page2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles page2.CheckedChanged
        If Not page2.Checked Then Exit Sub
        signame1.Text = "Sig1"
        signame2.Text = "Sig2"
        signame3.Text = "Sig3"
        sig1.ImageLocation = Application.StartupPath + "\images\sig4.jpg"
        sig2.ImageLocation = Application.StartupPath + "\images\sig5.jpg"
        sig3.ImageLocation = Application.StartupPath + "\images\sig6.jpg"

    End Sub

    ''' <summary>
    ''' With n = 3 the boxes show 3×3−2 = 7 up to 3×3 = 9, sig7 to sig9.
    ''' </summary>
    Private Sub page3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles page3.CheckedChanged
        If Not page3.Checked Then Exit Sub
        signame1.Text = "Sig1"
        signame2.Text = "Sig2"
        signame3.Text = "Sig3"
        sig1.ImageLocation = Application.StartupPath + "\images\sig7.jpg"
        sig2.ImageLocation = Application.StartupPath + "\images\sig8.jpg"
        sig3.ImageLocation = Application.StartupPath + "\images\sig9.jpg"

    End Sub

    ''' <summary>
    ''' With n = 4 the boxes show 3×4−2 = 10 up to 3×4 = 12, sig10 to sig12.
    ''' </summary>
    Private Sub page4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles page4.CheckedChanged
        If Not page4.Checked Then Exit Sub
        signame1.Text = "Sig1"
        signame2.Text = "Sig2"
        signame3.Text = "Sig3"
        sig1.ImageLocation = Application.StartupPath + "\images\sig10.jpg"
        sig2.ImageLocation = Application.StartupPath + "\images\sig11.jpg"
        sig3.ImageLocation = Application.StartupPath + "\images\sig12.jpg"

    End Sub

    ''' <summary>
    ''' Loads the chat page from the images folder beside the executable.
    ''' </summary>
    Private Sub accept_Click(sender As System.Object, e As System.EventArgs) Handles accept.Click
        ' The path is built the same way as the sig image paths: a file under the executable's
        ' folder, not a web address.
        livechat.Navigate(Application.StartupPath + "\images\bc2chat.html")

    End Sub

End Class
