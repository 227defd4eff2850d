' Builds and drives an on-screen keyboard form whose buttons type into whatever window has focus,
' by passing button text or Tag strings to SendKeys.SendWait. LayoutVertical arranges every key by
' hand: a single column of uu keys, paired columns of mm and g keys beside it, wide Space,
' Backspace and Enter keys, and a second grid of btnN and btnS keys. Clicking an mm key or g1–g5
' types its Text and relabels uu1–uu12 by prefixing its Tag. The space, enter, backspace, reset
' and special-letter handlers all finish by calling resetUri. The handlers share selectedMey and
' tagParts through the form.
Partial Public Class taky
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Places each control at absolute coordinates with a 2-pixel gap, then sizes the form to fit.
    ''' Controls are moved in a fixed order because later positions are read back from earlier ones.
    ''' </summary>
    Private Sub LayoutVertical()
        ' vw and vh act as a running x/y cursor; each step advances them by the last control's
        ' size plus the gap.
        Dim vw, vh As Integer
        vw = 0
        vh = 0
        uu1.Location = New Point(vw, vh)
        vh += uu1.Height + 2
        uu2.Location = New Point(vw, vh)
        vh += uu2.Height + 2
        uu3.Location = New Point(vw, vh)
        vh += uu3.Height + 2
        uu4.Location = New Point(vw, vh)
        vh += uu4.Height + 2
        uu5.Location = New Point(vw, vh)
        vh += uu5.Height + 2
        uu6.Location = New Point(vw, vh)
        vh += uu6.Height + 2
        uu7.Location = New Point(vw, vh)
        vh += uu7.Height + 2
        uu8.Location = New Point(vw, vh)
        vh += uu8.Height + 2
        uu9.Location = New Point(vw, vh)
        vh += uu9.Height + 2
        uu10.Location = New Point(vw, vh)
        vh += uu10.Height + 2
        uu11.Location = New Point(vw, vh)
        vh += uu11.Height + 2
        uu12.Location = New Point(vw, vh)
        vh += uu12.Height + 2
        uu0.Location = New Point(vw, vh)
        ' s1 sits on the same row as uu0, shifted right by half of uu12's width. Integer / Integer
        ' gives a Double that is converted back implicitly, so a width of 45 yields 22.5 and
        ' rounds to an x offset of 22.
        s1.Location = New Point(uu0.Location.X + uu12.Width / 2, vh)
        vh += uu0.Height + 2
        btnSymbols.Location = New Point(vw, vh)
        ' The row below btnSymbols is advanced by s1's height rather than btnSymbols', so uReset's
        ' position depends on s1.
        vh += s1.Height + 2
        uReset.Location = New Point(vw, vh)
        ' The paired columns start 2 pixels right of uu1, so uu1's width sets where the whole
        ' right-hand block begins.
        vw = uu1.Location.X + uu1.Width + 2
        vh = 0
        mm1.Location = New Point(vw, vh)
        vw += mm1.Width + 2
        mm2.Location = New Point(vw, vh)
        ' Each pair rows back to the left key's x before stepping down, so both columns of every
        ' pair line up with mm1 and mm2.
        vw = mm1.Location.X
        vh += mm1.Height + 2
        mm3.Location = New Point(vw, vh)
        vw += mm3.Width + 2
        mm4.Location = New Point(vw, vh)
        vw = mm3.Location.X
        vh += mm3.Height + 2
        mm5.Location = New Point(vw, vh)
        vw += mm5.Width + 2
        mm6.Location = New Point(vw, vh)
        vw = mm5.Location.X
        vh += mm5.Height + 2
        mm7.Location = New Point(vw, vh)
        vw += mm7.Width + 2
        mm8.Location = New Point(vw, vh)
        vw = mm7.Location.X
        vh += mm7.Height + 2
        mm9.Location = New Point(vw, vh)
        vw += mm9.Width + 2
        mm10.Location = New Point(vw, vh)
        vw = mm9.Location.X
        vh += mm9.Height + 2
        mm11.Location = New Point(vw, vh)
        vw += mm11.Width + 2
        mm12.Location = New Point(vw, vh)
        vw = mm11.Location.X
        vh += mm11.Height + 2
        mm13.Location = New Point(vw, vh)
        vw += mm13.Width + 2
        mm14.Location = New Point(vw, vh)
        vw = mm13.Location.X
        vh += mm13.Height + 2
        mm15.Location = New Point(vw, vh)
        vw += mm15.Width + 2
        mm16.Location = New Point(vw, vh)
        vw = mm15.Location.X
        vh += mm15.Height + 2
        mm17.Location = New Point(vw, vh)
        vw += mm17.Width + 2
        mm18.Location = New Point(vw, vh)

        vw = mm17.Location.X
        vh += mm17.Height + 2
        g1.Location = New Point(vw, vh)
        vw += g1.Width + 2
        g2.Location = New Point(vw, vh)
        vw = g1.Location.X
        vh += g1.Height + 2
        g3.Location = New Point(vw, vh)
        vw += g3.Width + 2
        g4.Location = New Point(vw, vh)
        vw = g3.Location.X
        vh += g3.Height + 2
        g5.Location = New Point(vw, vh)
        vw += g5.Width + 2
        g6.Location = New Point(vw, vh)

        vw = g5.Location.X
        vh += g5.Height + 2
        btnSpace.Location = New Point(vw, vh)
        ' Space spans both g columns plus the 2-pixel gap between them, e.g. two 40-pixel keys
        ' give a width of 82.
        btnSpace.Width = g5.Width + g6.Width + 2
        btnSpace.Height = uu0.Height
        vw = btnSpace.Location.X
        vh += btnSpace.Height + 2
        btnBackspace.Location = New Point(vw, vh)
        btnBackspace.Width = btnSpace.Width
        btnBackspace.Height = btnSpace.Height
        vw = btnBackspace.Location.X
        vh += btnBackspace.Height + 2
        btnEnter.Location = New Point(vw, vh)
        btnEnter.Width = btnSpace.Width
        ' Enter takes uReset's height, while Space and Backspace take uu0's, so the bottom keys of
        ' both columns match.
        btnEnter.Height = uReset.Height


        ' Turning AutoSize on with GrowAndShrink makes the form snap to its children's extent,
        ' which is then read back and frozen. Example: a measured 300×500 becomes 298 wide and 500
        ' + status strip height + 2 tall, so the strip fits below the keys.
        Me.AutoSize = True
        Me.AutoSizeMode = Windows.Forms.AutoSizeMode.GrowAndShrink
        vw = Me.Width
        vh = Me.Height
        Me.AutoSize = False
        Me.AutoSizeMode = AutoSizeMode.GrowOnly
        Me.Width = vw - 2
        Me.Height = vh + statusStrip1.Height + 2

        ' The btnN column restarts at x 0, y 14 with 1-pixel gaps. AutoSize is already off here,
        ' so moving these controls does not change the form size just set.
        vw = 0
        vh = 14
        btnN1.Location = New Point(vw, vh)
        vh += btnN1.Height + 1
        btnN2.Location = New Point(vw, vh)
        vh += btnN2.Height + 1
        btnN3.Location = New Point(vw, vh)
        vh += btnN3.Height + 1
        btnN4.Location = New Point(vw, vh)
        vh += btnN4.Height + 1
        btnN5.Location = New Point(vw, vh)
        vh += btnN5.Height + 1
        btnN6.Location = New Point(vw, vh)
        vh += btnN6.Height + 1
        btnN7.Location = New Point(vw, vh)
        vh += btnN7.Height + 1
        btnN8.Location = New Point(vw, vh)
        vh += btnN8.Height + 1
        btnN9.Location = New Point(vw, vh)
        vh += btnN9.Height + 1
        btnN0.Location = New Point(vw, vh)
        vh += btnN0.Height + 1
        btnS1.Location = New Point(vw, vh)
        vh += btnS1.Height + 1
        umToggle.Location = New Point(vw, vh)


        ' btnS10–btnS13 are stretched to btnN1's height plus 2, and the row after them uses a
        ' 2-pixel gap. Every following btnS row keeps its own height and steps by 1 pixel.
        vw = btnN1.Width + 2
        vh = btnN1.Location.Y
        btnS10.Location = New Point(vw, vh)
        btnS10.Height = btnN1.Height + 2
        vw += btnS10.Width + 1
        btnS11.Location = New Point(vw, vh)
        btnS11.Height = btnS10.Height
        vw = btnS10.Location.X
        vh = btnS10.Location.Y + btnS10.Height + 2
        btnS12.Location = New Point(vw, vh)
        btnS12.Height = btnS10.Height
        vw += btnS12.Width + 1
        btnS13.Location = New Point(vw, vh)
        btnS13.Height = btnS10.Height
        vw = btnS12.Location.X
        ' The btnS pairs continue down from btnS12, always rewinding vw to the left key's x before
        ' each new row.
        vh = btnS12.Location.Y + btnS12.Height + 1
        btnS2.Location = New Point(vw, vh)
        vw += btnS2.Width + 1
        btnS3.Location = New Point(vw, vh)
        vw = btnS2.Location.X
        vh += btnS2.Height + 1
        btnS4.Location = New Point(vw, vh)
        vw += btnS4.Width + 1
        btnS5.Location = New Point(vw, vh)
        vw = btnS4.Location.X
        vh += btnS4.Height + 1
        btnS6.Location = New Point(vw, vh)
        vw += btnS6.Width + 1
        btnS7.Location = New Point(vw, vh)
        vw = btnS6.Location.X
        vh += btnS6.Height + 1
        btnS8.Location = New Point(vw, vh)
        vw += btnS8.Width + 1
        btnS9.Location = New Point(vw, vh)
        vw = btnS8.Location.X
        vh += btnS8.Height + 1
        btnS14.Location = New Point(vw, vh)
        vw += btnS14.Width + 1
        btnS15.Location = New Point(vw, vh)
        vw = btnS14.Location.X
        vh += btnS14.Height + 1
        btnS16.Location = New Point(vw, vh)
        vw += btnS16.Width + 1
        btnS17.Location = New Point(vw, vh)
        vw = btnS16.Location.X
        vh += btnS16.Height + 1
        btnS18.Location = New Point(vw, vh)
        vw += btnS18.Width + 1
        btnS19.Location = New Point(vw, vh)
        vw = btnS18.Location.X
        vh += btnS18.Height + 1
        btnS20.Location = New Point(vw, vh)
        vw += btnS20.Width + 1
        btnS21.Location = New Point(vw, vh)
        vw = btnS20.Location.X
        vh += btnS20.Height + 1
        btnS22.Location = New Point(vw, vh)
        vw += btnS22.Width + 1
        btnS23.Location = New Point(vw, vh)
        vw = btnS22.Location.X
        vh += btnS22.Height + 1
        btnS24.Location = New Point(vw, vh)
        vw += btnS24.Width + 1
        btnS25.Location = New Point(vw, vh)
        vw = btnS24.Location.X
        vh += btnS24.Height + 1
        btnS26.Location = New Point(vw, vh)
        vw += btnS26.Width + 1
        btnS27.Location = New Point(vw, vh)
        vw = btnS26.Location.X
        vh += btnS26.Height + 1
        btnS28.Location = New Point(vw, vh)
        vw += btnS28.Width + 1
        btnS29.Location = New Point(vw, vh)
        vw = btnS28.Location.X
        vh += btnS28.Height + 1
        btnS30.Location = New Point(vw, vh)
        vw += btnS30.Width + 1
        btnS31.Location = New Point(vw, vh)
    End Sub

    ''' <summary>
    ''' Tag is sent rather than Text, so the caption can read freely while Tag holds the SendKeys
    ''' string, such as "{ENTER}". SendWait returns only after the keys are processed, so resetUri
    ''' runs after delivery. The late-bound sender.Tag needs Option Strict Off.
    ''' </summary>
    Private Sub spKeysClick(sender As Object, e As EventArgs) Handles btnSpace.Click, btnEnter.Click, btnBackspace.Click
        SendKeys.SendWait(sender.Tag)
        resetUri()
    End Sub

    ''' <summary>
    ''' Reset only calls resetUri and sends no keys.
    ''' </summary>
    Private Sub uresetClick(sender As Object, e As EventArgs) Handles uReset.Click
        resetUri()
    End Sub

    ''' <summary>
    ''' g6 is not handled here. It goes through specialLetterClick, so it is sent and resets
    ''' instead of relabelling the uu keys.
    ''' </summary>
    Private Sub meyClick(sender As Object, e As EventArgs) Handles mm18.Click, mm17.Click, mm16.Click, mm15.Click, mm14.Click, mm13.Click, mm12.Click, mm11.Click, mm10.Click, mm9.Click, mm8.Click, mm7.Click, mm6.Click, mm5.Click, mm4.Click, mm3.Click, mm2.Click, mm1.Click, g5.Click, g4.Click, g3.Click, g2.Click, g1.Click
        ' The clicked key's Text is kept in the form-level selectedMey field, so it outlasts this
        ' handler.
        selectedMey = sender.Text
        ' Unlike spKeysClick, this sends the caption Text, not the Tag, and does not call resetUri
        ' afterwards. The relabelled uu keys stay as they are until another handler resets them.
        SendKeys.SendWait(sender.Text)

        ' Each uu Tag is a comma-separated string, and only its first field is used. The new
        ' caption is the clicked key's Tag joined to that field, e.g. sender Tag "x" and uu1 Tag
        ' "a,b" give "xa". A Tag with no comma is used whole, and an unset Tag throws on ToString.
        tagParts = uu1.Tag.ToString().Split(","c)
        uu1.Text = sender.Tag & tagParts(0)
        tagParts = uu2.Tag.ToString().Split(","c)
        uu2.Text = sender.Tag & tagParts(0)
        tagParts = uu3.Tag.ToString().Split(","c)
        uu3.Text = sender.Tag & tagParts(0)
        tagParts = uu4.Tag.ToString().Split(","c)
        uu4.Text = sender.Tag & tagParts(0)
        tagParts = uu5.Tag.ToString().Split(","c)
        uu5.Text = sender.Tag & tagParts(0)
        tagParts = uu6.Tag.ToString().Split(","c)
        uu6.Text = sender.Tag & tagParts(0)
        tagParts = uu7.Tag.ToString().Split(","c)
        uu7.Text = sender.Tag & tagParts(0)
        tagParts = uu8.Tag.ToString().Split(","c)
        uu8.Text = sender.Tag & tagParts(0)
        tagParts = uu9.Tag.ToString().Split(","c)
        uu9.Text = sender.Tag & tagParts(0)
        tagParts = uu10.Tag.ToString().Split(","c)
        uu10.Text = sender.Tag & tagParts(0)
        tagParts = uu11.Tag.ToString().Split(","c)
        uu11.Text = sender.Tag & tagParts(0)
        tagParts = uu12.Tag.ToString().Split(","c)
        ' Only uu1–uu12 are relabelled; uu0 keeps its caption because it goes through
        ' specialLetterClick.
        uu12.Text = sender.Tag & tagParts(0)
    End Sub

    ''' <summary>
    ''' These keys type their caption Text directly and then reset. This is why g6 behaves
    ''' differently from g1–g5.
    ''' </summary>
    Private Sub specialLetterClick(sender As Object, e As EventArgs) Handles uu0.Click, s1.Click, g6.Click
        SendKeys.SendWait(sender.Text)
        resetUri()
    End Sub

End Class
