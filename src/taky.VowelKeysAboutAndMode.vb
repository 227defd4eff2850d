' Handles the vowel-key row, the about window and switching between two caption modes for the
' consonant keys. Vowel-key clicks send text to the focused window through SendKeys. What they
' send depends on selectedMey and umState. The mode menu items set umState, then call either
' MeyToggle or MeyToggleAlt. MeyToggle appends the mark held in uu1's tag to every mm and g key
' caption, and MeyToggleAlt restores the captions MeyToggle saved in each key's Tag. MeyToggle
' must therefore run before MeyToggleAlt.
Partial Public Class taky
    Inherits System.Windows.Forms.Form

    Private Sub uriClick(sender As Object, e As EventArgs) Handles uu1.Click, uu2.Click, uu3.Click, uu4.Click, uu5.Click, uu6.Click, uu7.Click, uu8.Click, uu9.Click, uu10.Click, uu11.Click, uu12.Click
        tagParts = sender.Tag.ToString().Split(","c)

        ' With selectedMey empty, the key's caption is sent as shown. Otherwise only the first part of
        ' its comma-separated tag is sent.
        If selectedMey <> "" Then
            If umState Then
                ' In SendKeys syntax this first erases the previously typed character, then sends
                ' the first tag part with the + prefix, which holds Shift for the character right
                ' after it.
                SendKeys.SendWait("{BACKSPACE}+" & tagParts(0))
            Else
                SendKeys.SendWait(tagParts(0))
            End If

        Else
            SendKeys.SendWait(sender.Text)
        End If
        resetUri()
    End Sub

    Private Sub brandbtn_Click(sender As Object, e As EventArgs) Handles brandbtn.Click
        ' The splash form is reused as the about window: it gets a close box and a tool-window
        ' border, loses its transparency key and background image, and grows 15 pixels each way to
        ' make room for the padding.
        mySplashScreen.ControlBox = True
        mySplashScreen.FormBorderStyle = FormBorderStyle.FixedToolWindow
        mySplashScreen.BackColor = Color.White
        mySplashScreen.TransparencyKey = Color.Empty
        mySplashScreen.Text = "உரிமம்"
        mySplashScreen.Show()
        mySplashScreen.BackgroundImage = Nothing
        mySplashScreen.Padding = New Padding(5)

        mySplashScreen.Height = mySplashScreen.Height + 15
        mySplashScreen.Width = mySplashScreen.Width + 15

        Dim richTextBox As New RichTextBox()
        richTextBox.Text = "Introducing the Tamil Virtual Typing Keyboard" & vbCrLf & vbCrLf & "Discover the groundbreaking Tamil Virtual Typing Keyboard that revolutionizes the way we type. This innovative keyboard offers three layout options: Horizontal, Vertical, and Normal, allowing you to choose the layout that best suits your typing preferences. It also provides three resizable options: Small, Medium, and Large, ensuring a versatile and secure typing experience on all your devices. Moreover, effortlessly switch between க and க் letters for a seamless and efficient typing experience." & vbCrLf & vbCrLf & "Version " & My.Application.Info.Version.ToString & " of the Tamil Virtual Typing Keyboard is now available for download at https://www.keyboard-downloads.example/tamilkeybd/" & vbCrLf & vbCrLf & "Contact Information:" & vbCrLf & vbCrLf & "Name: Sample Author" & vbCrLf & "Email: author@mail.example" & vbCrLf & "Website: www.author-site.example" & vbCrLf & "Download: https://www.keyboard-downloads.example/tamilkeybd/" & vbCrLf & "© " & Year(Now()) & " | Example Circle | Creative Commons Attribution Non-Commercial 2.0 Generic (CC BY-NC 2.0)"

        With richTextBox
            ' The current selection is saved so SelectionIndent can be applied to the whole text,
            ' and the selection is then put back as it was.
            Dim TempStart As Integer = .SelectionStart
            Dim TempLen As Integer = .SelectionLength
            .Dock = DockStyle.Fill
            .ReadOnly = True
            .BackColor = Color.White
            .BorderStyle = BorderStyle.None
            .Font = New Font(uu0.Font.FontFamily, 9, FontStyle.Regular, GraphicsUnit.Point)
            .SelectionStart = 0
            .SelectionLength = Len(.Text)

            .SelectionIndent = 2
            .SelectionStart = TempStart
            .SelectionLength = TempLen
        End With

        ' URLs in the text become clickable and are handed to rtf_LinkClicked.
        richTextBox.DetectUrls = True
        AddHandler richTextBox.LinkClicked, AddressOf rtf_LinkClicked

        mySplashScreen.Controls.Add(richTextBox)
    End Sub
    Protected Sub rtf_LinkClicked(ByVal sender As Object, ByVal e As LinkClickedEventArgs)
        ' Passes the clicked link text to the shell, which opens it with the default program for
        ' that kind of address.
        System.Diagnostics.Process.Start(e.LinkText)
    End Sub

    Private Sub modeChgClick(sender As Object, e As EventArgs) Handles mItemUriMey.Click, mItemMey.Click
        resetUri()

        ' Only a sender whose Tag equals "க்" turns the mode on; any other sender turns it off.
        If sender.Tag = "க்" Then
            umState = True
        Else
            umState = False
        End If

        If umState Then

            MeyToggle()

            ' The two items' checks are always set opposite to each other, driven by umState
            ' rather than by which item was clicked.
            mItemMey.Checked = True
            mItemUriMey.Checked = False

        Else

            MeyToggleAlt()

            mItemMey.Checked = False
            mItemUriMey.Checked = True

        End If
        ' This runs after the toggle, so the label pairs the uu1 caption with mm1's caption as it
        ' now reads, mark included or not.
        umToggle.Text = uu1.Text & "/" & mm1.Text

    End Sub

    Private Sub MeyToggle()
        ' The first part of uu1's tag is the mark to append, for example "்,அ" as MeyToggleAlt
        ' sets it. The tag must contain a comma, or tagParts(1) fails.
        tagParts = uu1.Tag.ToString().Split(","c)

        ' Blanking the first part means the mark is appended only once: while it is blank the mode
        ' is already on, and a second MeyToggle before MeyToggleAlt changes nothing.
        If tagParts(0) = "" Then Exit Sub
        uu1.Tag = "," & tagParts(1)

        ' Each key saves its current caption in Tag before the mark is appended. With the example
        ' tag, a caption C gets Tag C and caption C followed by ்.
        mm1.Tag = mm1.Text
        mm1.Text = mm1.Text & tagParts(0)

        mm2.Tag = mm2.Text
        mm2.Text = mm2.Text & tagParts(0)

        mm3.Tag = mm3.Text
        mm3.Text = mm3.Text & tagParts(0)

        mm4.Tag = mm4.Text
        mm4.Text = mm4.Text & tagParts(0)

        mm5.Tag = mm5.Text
        mm5.Text = mm5.Text & tagParts(0)

        mm6.Tag = mm6.Text
        mm6.Text = mm6.Text & tagParts(0)

        mm7.Tag = mm7.Text
        mm7.Text = mm7.Text & tagParts(0)

        mm8.Tag = mm8.Text
        mm8.Text = mm8.Text & tagParts(0)

        mm9.Tag = mm9.Text
        mm9.Text = mm9.Text & tagParts(0)

        mm10.Tag = mm10.Text
        mm10.Text = mm10.Text & tagParts(0)

        mm11.Tag = mm11.Text
        mm11.Text = mm11.Text & tagParts(0)

        mm12.Tag = mm12.Text
        mm12.Text = mm12.Text & tagParts(0)

        mm13.Tag = mm13.Text
        mm13.Text = mm13.Text & tagParts(0)

        mm14.Tag = mm14.Text
        mm14.Text = mm14.Text & tagParts(0)

        mm15.Tag = mm15.Text
        mm15.Text = mm15.Text & tagParts(0)

        mm16.Tag = mm16.Text
        mm16.Text = mm16.Text & tagParts(0)

        mm17.Tag = mm17.Text
        mm17.Text = mm17.Text & tagParts(0)

        mm18.Tag = mm18.Text
        mm18.Text = mm18.Text & tagParts(0)

        ' The g keys get the same save-and-append treatment as the mm keys.
        g1.Tag = g1.Text
        g1.Text = g1.Text & tagParts(0)

        g2.Tag = g2.Text
        g2.Text = g2.Text & tagParts(0)

        g3.Tag = g3.Text
        g3.Text = g3.Text & tagParts(0)

        g4.Tag = g4.Text
        g4.Text = g4.Text & tagParts(0)

        g5.Tag = g5.Text
        g5.Text = g5.Text & tagParts(0)
    End Sub

    Private Sub MeyToggleAlt()

        ' Putting the mark back into the first part keeps the next MeyToggle from being skipped by
        ' its blank-part check.
        uu1.Tag = "்,அ"

        ' Captions are restored from the Tags MeyToggle wrote. A repeated call sets the same
        ' values again, since no Tag is changed here.
        mm1.Text = mm1.Tag
        mm2.Text = mm2.Tag
        mm3.Text = mm3.Tag
        mm4.Text = mm4.Tag
        mm5.Text = mm5.Tag
        mm6.Text = mm6.Tag
        mm7.Text = mm7.Tag
        mm8.Text = mm8.Tag
        mm9.Text = mm9.Tag
        mm10.Text = mm10.Tag
        mm11.Text = mm11.Tag
        mm12.Text = mm12.Tag
        mm13.Text = mm13.Tag
        mm14.Text = mm14.Tag
        mm15.Text = mm15.Tag
        mm16.Text = mm16.Tag
        mm17.Text = mm17.Tag
        mm18.Text = mm18.Tag

        g1.Text = g1.Tag
        g2.Text = g2.Tag
        g3.Text = g3.Tag
        g4.Text = g4.Tag
        g5.Text = g5.Tag

    End Sub

End Class
