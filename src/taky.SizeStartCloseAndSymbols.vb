' Partial form code that sizes the on-screen key buttons to a saved font size, restores window
' state at startup, checks for a newer version, and types characters into the active window with
' SendKeys. At Load the layout menu item is checked first and a size menu item is then clicked in
' code, so screenFontChgClick measures two reference controls at the new font, copies their sizes
' to the other keys and then calls one of three layout methods. Closing saves the window position
' and fetches a version string over HTTP, and the next Load compares that string with the running
' version. The symbols panel grpBox1 is shown by btnSymbols and hidden by umToggle or by any size
' change.
Imports System.Net.Http

Partial Public Class taky
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared by the three size menu items: each item's Tag is a point size that is saved and
    ''' applied, and all keys in a group get one size measured from a single auto-sized control
    ''' (uu12 for the top rows, mm6 for the bottom rows).
    ''' </summary>
    Private Sub screenFontChgClick(sender As Object, e As EventArgs) Handles mItemSizeXX.Click, mItemSizeX.Click, mItemSizeL.Click

        ' All three items are cleared before the sender is checked, so exactly one size item stays
        ' checked, like radio buttons.
        mItemSizeL.Checked = False
        mItemSizeX.Checked = False
        mItemSizeXX.Checked = False
        sender.Checked = True
        ' Saved so that taky_Load can match this value against the item Tags and click the same
        ' item again at the next start.
        My.Settings.Item("ufontsize") = Convert.ToInt32(sender.Tag)
        My.Settings.Save()

        ' The symbols panel is hidden because tglSymbols sizes it to the form, and the form's size
        ' can change during this relayout.
        grpBox1.Visible = False

        ' uu12.Tag must hold at least two comma-separated parts, or the index of 1 below fails;
        ' tagParts is shared form state.
        tagParts = uu12.Tag.ToString().Split(","c)

        ' For measuring only, the text is set to g5's text plus the first tag part, so AutoSize
        ' grows uu12 to fit that sample at the new font.
        uu12.Text = g5.Text & tagParts(0)
        ' The font is set before width and height are read, so the measured size matches the
        ' chosen point size.
        uu12.Font = New Font(uu12.Font.FontFamily, sender.Tag, FontStyle.Bold, GraphicsUnit.Point)
        uu12.AutoSize = True
        uu12.AutoSizeMode = AutoSizeMode.GrowAndShrink
        Dim tlRwW = uu12.Width
        Dim tlRwH = uu12.Height
        ' The real caption comes back, and AutoSize is turned off so that the fixed width and
        ' height set below are kept.
        uu12.Text = tagParts(1)
        uu12.AutoSize = False
        uu12.AutoSizeMode = AutoSizeMode.GrowOnly

        uu1.Font = New Font(uu1.Font.FontFamily, sender.Tag, FontStyle.Bold, GraphicsUnit.Point)
        uu1.Width = tlRwW
        uu1.Height = tlRwH

        uu2.Font = New Font(uu2.Font.FontFamily, sender.Tag, FontStyle.Bold, GraphicsUnit.Point)
        uu2.Width = tlRwW
        uu2.Height = tlRwH

        uu3.Font = New Font(uu3.Font.FontFamily, sender.Tag, FontStyle.Bold, GraphicsUnit.Point)
        uu3.Width = tlRwW
        uu3.Height = tlRwH

        uu4.Font = New Font(uu4.Font.FontFamily, sender.Tag, FontStyle.Bold, GraphicsUnit.Point)
        uu4.Width = tlRwW
        uu4.Height = tlRwH

        uu5.Font = New Font(uu5.Font.FontFamily, sender.Tag, FontStyle.Bold, GraphicsUnit.Point)
        uu5.Width = tlRwW
        uu5.Height = tlRwH

        uu6.Font = New Font(uu6.Font.FontFamily, sender.Tag, FontStyle.Bold, GraphicsUnit.Point)
        uu6.Width = tlRwW
        uu6.Height = tlRwH

        uu7.Font = New Font(uu7.Font.FontFamily, sender.Tag, FontStyle.Bold, GraphicsUnit.Point)
        uu7.Width = tlRwW
        uu7.Height = tlRwH

        uu8.Font = New Font(uu8.Font.FontFamily, sender.Tag, FontStyle.Bold, GraphicsUnit.Point)
        uu8.Width = tlRwW
        uu8.Height = tlRwH

        uu9.Font = New Font(uu9.Font.FontFamily, sender.Tag, FontStyle.Bold, GraphicsUnit.Point)
        uu9.Width = tlRwW
        uu9.Height = tlRwH

        uu10.Font = New Font(uu10.Font.FontFamily, sender.Tag, FontStyle.Bold, GraphicsUnit.Point)
        uu10.Width = tlRwW
        uu10.Height = tlRwH

        uu11.Font = New Font(uu11.Font.FontFamily, sender.Tag, FontStyle.Bold, GraphicsUnit.Point)
        uu11.Width = tlRwW
        uu11.Height = tlRwH

        uu12.Font = New Font(uu12.Font.FontFamily, sender.Tag, FontStyle.Bold, GraphicsUnit.Point)
        uu12.Width = tlRwW
        uu12.Height = tlRwH

        uu0.Font = New Font(uu0.Font.FontFamily, sender.Tag, FontStyle.Bold, GraphicsUnit.Point)
        ' uu0 and s1 share one cell width. The division gives a Double that is rounded to an
        ' Integer, so a width of 80 gives 39, and a width of 81 gives 39.5, which rounds to 40.
        uu0.Width = (uu10.Width / 2) - 1
        uu0.Height = tlRwH

        s1.Font = New Font(s1.Font.FontFamily, sender.Tag, FontStyle.Bold, GraphicsUnit.Point)
        s1.Width = (uu10.Width / 2) - 1
        s1.Height = tlRwH

        ' btnSymbols is only resized; its font is left as it is.
        btnSymbols.Width = tlRwW
        btnSymbols.Height = tlRwH

        uReset.Font = New Font(uReset.Font.FontFamily, sender.Tag, FontStyle.Bold, GraphicsUnit.Point)
        uReset.Width = tlRwW
        uReset.Height = tlRwH

        ' mm6 serves as the measuring control for the bottom rows, in the same way as uu12 for the
        ' top rows, but it keeps its own text.
        mm6.Font = New Font(mm6.Font.FontFamily, sender.Tag, FontStyle.Bold, GraphicsUnit.Point)
        mm6.AutoSize = True
        mm6.AutoSizeMode = AutoSizeMode.GrowAndShrink
        Dim btmRwW = mm6.Width
        Dim btmRwH = mm6.Height
        mm6.AutoSize = False
        mm6.AutoSizeMode = AutoSizeMode.GrowOnly

        mm1.Font = New Font(mm1.Font.FontFamily, sender.Tag, FontStyle.Bold, GraphicsUnit.Point)
        mm1.Width = btmRwW
        mm1.Height = btmRwH

        mm2.Font = New Font(mm2.Font.FontFamily, sender.Tag, FontStyle.Bold, GraphicsUnit.Point)
        mm2.Width = btmRwW
        mm2.Height = btmRwH

        mm3.Font = New Font(mm3.Font.FontFamily, sender.Tag, FontStyle.Bold, GraphicsUnit.Point)
        mm3.Width = btmRwW
        mm3.Height = btmRwH

        mm4.Font = New Font(mm4.Font.FontFamily, sender.Tag, FontStyle.Bold, GraphicsUnit.Point)
        mm4.Width = btmRwW
        mm4.Height = btmRwH

        mm5.Font = New Font(mm5.Font.FontFamily, sender.Tag, FontStyle.Bold, GraphicsUnit.Point)
        mm5.Width = btmRwW
        mm5.Height = btmRwH

        mm6.Font = New Font(mm6.Font.FontFamily, sender.Tag, FontStyle.Bold, GraphicsUnit.Point)
        mm6.Width = btmRwW
        mm6.Height = btmRwH

        mm7.Font = New Font(mm7.Font.FontFamily, sender.Tag, FontStyle.Bold, GraphicsUnit.Point)
        mm7.Width = btmRwW
        mm7.Height = btmRwH

        mm8.Font = New Font(mm8.Font.FontFamily, sender.Tag, FontStyle.Bold, GraphicsUnit.Point)
        mm8.Width = btmRwW
        mm8.Height = btmRwH

        mm9.Font = New Font(mm9.Font.FontFamily, sender.Tag, FontStyle.Bold, GraphicsUnit.Point)
        mm9.Width = btmRwW
        mm9.Height = btmRwH

        mm10.Font = New Font(mm10.Font.FontFamily, sender.Tag, FontStyle.Bold, GraphicsUnit.Point)
        mm10.Width = btmRwW
        mm10.Height = btmRwH

        mm11.Font = New Font(mm11.Font.FontFamily, sender.Tag, FontStyle.Bold, GraphicsUnit.Point)
        mm11.Width = btmRwW
        mm11.Height = btmRwH

        mm12.Font = New Font(mm12.Font.FontFamily, sender.Tag, FontStyle.Bold, GraphicsUnit.Point)
        mm12.Width = btmRwW
        mm12.Height = btmRwH

        mm13.Font = New Font(mm13.Font.FontFamily, sender.Tag, FontStyle.Bold, GraphicsUnit.Point)
        mm13.Width = btmRwW
        mm13.Height = btmRwH

        mm14.Font = New Font(mm14.Font.FontFamily, sender.Tag, FontStyle.Bold, GraphicsUnit.Point)
        mm14.Width = btmRwW
        mm14.Height = btmRwH

        mm15.Font = New Font(mm15.Font.FontFamily, sender.Tag, FontStyle.Bold, GraphicsUnit.Point)
        mm15.Width = btmRwW
        mm15.Height = btmRwH

        mm16.Font = New Font(mm16.Font.FontFamily, sender.Tag, FontStyle.Bold, GraphicsUnit.Point)
        mm16.Width = btmRwW
        mm16.Height = btmRwH

        mm17.Font = New Font(mm17.Font.FontFamily, sender.Tag, FontStyle.Bold, GraphicsUnit.Point)
        mm17.Width = btmRwW
        mm17.Height = btmRwH

        mm18.Font = New Font(mm18.Font.FontFamily, sender.Tag, FontStyle.Bold, GraphicsUnit.Point)
        mm18.Width = btmRwW
        mm18.Height = btmRwH

        g1.Font = New Font(g1.Font.FontFamily, sender.Tag, FontStyle.Bold, GraphicsUnit.Point)
        g1.Width = btmRwW
        g1.Height = btmRwH

        g2.Font = New Font(g2.Font.FontFamily, sender.Tag, FontStyle.Bold, GraphicsUnit.Point)
        g2.Width = btmRwW
        g2.Height = btmRwH

        g3.Font = New Font(g3.Font.FontFamily, sender.Tag, FontStyle.Bold, GraphicsUnit.Point)
        g3.Width = btmRwW
        g3.Height = btmRwH

        g4.Font = New Font(g4.Font.FontFamily, sender.Tag, FontStyle.Bold, GraphicsUnit.Point)
        g4.Width = btmRwW
        g4.Height = btmRwH

        g5.Font = New Font(g5.Font.FontFamily, sender.Tag, FontStyle.Bold, GraphicsUnit.Point)
        g5.Width = btmRwW
        g5.Height = btmRwH

        g6.Font = New Font(g6.Font.FontFamily, sender.Tag, FontStyle.Bold, GraphicsUnit.Point)
        g6.Width = btmRwW
        g6.Height = btmRwH

        ' buttons size uu1 and uu2
        btnN1.Width = uu1.Width
        ' The number keys and btnS1 take uu1's size, which was just set to the top-row cell size.
        ' btnS2 to btnS31 take mm1's size instead.
        btnN1.Height = uu1.Height
        btnN2.Width = uu1.Width
        btnN2.Height = uu1.Height
        btnN3.Width = uu1.Width
        btnN3.Height = uu1.Height
        btnN4.Width = uu1.Width
        btnN4.Height = uu1.Height
        btnN5.Width = uu1.Width
        btnN5.Height = uu1.Height
        btnN6.Width = uu1.Width
        btnN6.Height = uu1.Height
        btnN7.Width = uu1.Width
        btnN7.Height = uu1.Height
        btnN8.Width = uu1.Width
        btnN8.Height = uu1.Height
        btnN9.Width = uu1.Width
        btnN9.Height = uu1.Height
        btnN0.Width = uu1.Width
        btnN0.Height = uu1.Height
        btnS1.Width = uu1.Width
        btnS1.Height = uu1.Height
        umToggle.Width = uu1.Width
        umToggle.Height = uu1.Height

        btnS2.Width = mm1.Width
        btnS2.Height = mm1.Height
        btnS3.Width = mm1.Width
        btnS3.Height = mm1.Height
        btnS4.Width = mm1.Width
        btnS4.Height = mm1.Height
        btnS5.Width = mm1.Width
        btnS5.Height = mm1.Height
        btnS6.Width = mm1.Width
        btnS6.Height = mm1.Height
        btnS7.Width = mm1.Width
        btnS7.Height = mm1.Height
        btnS8.Width = mm1.Width
        btnS8.Height = mm1.Height
        btnS9.Width = mm1.Width
        btnS9.Height = mm1.Height
        btnS10.Width = mm1.Width
        btnS10.Height = mm1.Height
        btnS11.Width = mm1.Width
        btnS11.Height = mm1.Height
        btnS12.Width = mm1.Width
        btnS12.Height = mm1.Height
        btnS13.Width = mm1.Width
        btnS13.Height = mm1.Height
        btnS14.Width = mm1.Width
        btnS14.Height = mm1.Height
        btnS15.Width = mm1.Width
        btnS15.Height = mm1.Height
        btnS16.Width = mm1.Width
        btnS16.Height = mm1.Height
        btnS17.Width = mm1.Width
        btnS17.Height = mm1.Height
        btnS18.Width = mm1.Width
        btnS18.Height = mm1.Height
        btnS19.Width = mm1.Width
        btnS19.Height = mm1.Height
        btnS20.Width = mm1.Width
        btnS20.Height = mm1.Height
        btnS21.Width = mm1.Width
        btnS21.Height = mm1.Height
        btnS22.Width = mm1.Width
        btnS22.Height = mm1.Height
        btnS23.Width = mm1.Width
        btnS23.Height = mm1.Height
        btnS24.Width = mm1.Width
        btnS24.Height = mm1.Height
        btnS25.Width = mm1.Width
        btnS25.Height = mm1.Height
        btnS26.Width = mm1.Width
        btnS26.Height = mm1.Height
        btnS27.Width = mm1.Width
        btnS27.Height = mm1.Height
        btnS28.Width = mm1.Width
        btnS28.Height = mm1.Height
        btnS29.Width = mm1.Width
        btnS29.Height = mm1.Height
        btnS30.Width = mm1.Width
        btnS30.Height = mm1.Height
        btnS31.Width = mm1.Width
        btnS31.Height = mm1.Height

        ' The layout is chosen only after every size is set. The screen menu checks decide it, and
        ' if neither of the first two is checked the vertical layout is used.
        If mItemScreenDefault.Checked = True Then
            LayoutHorizontal()
        ElseIf mItemScreenSquare.Checked = True Then
            LayoutSquare()
        Else
            LayoutVertical()
        End If

    End Sub
    Private Sub taky_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The relative path is resolved against the executable's folder, not the current working
        ' directory.
        Icon = New System.Drawing.Icon(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Resources/zalvevo.ico"))

        ' umState starts False, so at load mItemUriMey is checked and mItemMey is not.
        umState = False
        If umState = True Then
            MeyToggle
            mItemMey.Checked = True
            mItemUriMey.Checked = False
        Else
            mItemMey.Checked = False
            mItemUriMey.Checked = True
        End If

        ' The toggle caption joins the first top-row text and the first bottom-row text with a
        ' slash.
        umToggle.Text = uu1.Text & "/" & mm1.Text

        'handle screen display settings menu
        Dim pt As Point = My.Settings.Item("uxy")
        ' An X of 0 is read as no saved position, so a window saved exactly at X = 0 also opens at
        ' its designer start position.
        If pt.X <> 0 Then
            ' Manual, so that the saved position is not centred again after Load (as Mono does).
            StartPosition = FormStartPosition.Manual
            Location = pt
        End If

        ' A ulayout of 1 or 2 picks horizontal or square. Any other value picks vertical.
        If My.Settings.Item("ulayout") = 1 Then
            mItemScreenDefault.Checked = True
        ElseIf My.Settings.Item("ulayout") = 2 Then
            mItemScreenSquare.Checked = True
        Else
            mItemScreenVertical.Checked = True
        End If

        ' This must run after the layout item is checked, because PerformClick runs
        ' screenFontChgClick, which reads those checks. A size that matches neither the L Tag nor
        ' the X Tag falls back to XX.
        Dim fntSize As Integer = My.Settings.Item("ufontsize")
        If fntSize = Convert.ToInt32(mItemSizeL.Tag) Then
            mItemSizeL.PerformClick()
        ElseIf fntSize = Convert.ToInt32(mItemSizeX.Tag) Then
            mItemSizeX.PerformClick()
        Else
            mItemSizeXX.PerformClick()
        End If

        ' An empty version setting means no version has been stored yet, so the check is skipped.
        If My.Settings.Item("version").ToString <> "" Then
            Dim sVer As Version = New Version(My.Settings.Item("version").ToString)
            Dim upgradeCompare As Integer = My.Application.Info.Version.CompareTo(sVer)
            If My.Computer.Network.IsAvailable = True And upgradeCompare < 0 Then
                Dim reply = MessageBox.Show("New Version Available", "Upgrade", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                If reply = DialogResult.Yes Then


                    ' The running version is appended as the utm_content query value.
                    Dim url As String = "https://www.keypad-vendor.example/keyboard/?utm_source=zalvevo&utm_medium=upgrade&utm_content=" & My.Application.Info.Version.ToString
                    Process.Start(url)
                End If
            End If
        End If

    End Sub
    Private Sub taky_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        'required to flush down settings on client server version, 
        My.Settings.Item("uxy") = Location
        ' The position is saved before the network step, so it is kept even when that step exits
        ' early.
        My.Settings.Save()

        ' Create a httpClient object
        Dim client As HttpClient = New HttpClient()
        ' The running version is sent as the c query parameter.
        Dim request = New HttpRequestMessage(HttpMethod.Get, My.Settings.versionurl & "?c=" & My.Application.Info.Version.ToString)
        Dim response As HttpResponseMessage
        Try
            response = client.SendAsync(request).GetAwaiter().GetResult()
        Catch ex As HttpRequestException
            ' Offline or the host is unreachable: nothing is stored and the window still closes.
            Exit Sub
        Catch ex As Threading.Tasks.TaskCanceledException
            ' The request timed out: the same.
            Exit Sub
        End Try

        ' Only a 200 reply whose body parses as a version is stored. The body is saved verbatim and
        ' parsed as a version at the next startup.
        If (response.StatusCode = Net.HttpStatusCode.OK) Then
            Dim body As String = response.Content.ReadAsStringAsync().Result
            ' TryParse is given Nothing for its output and is used only as a validity test, so an
            ' unparsable body leaves the stored version unchanged.
            If Version.TryParse(body, Nothing) Then
                My.Settings.Item("version") = body
                My.Settings.Save()
            End If
        End If
    End Sub

    Private Sub tglSymbols(sender As Object, e As EventArgs) Handles btnSymbols.Click
        ' The panel is stretched over the whole form so that it covers the main keys until
        ' umToggle or a size change hides it.
        grpBox1.Location = New Point(0, -14)
        grpBox1.Width = Me.Width
        grpBox1.Height = Me.Height
        grpBox1.Visible = True

        ' These two Tags hold numeric character codes that Chr turns into the button caption. For
        ' example, a Tag of 65 shows A.
        btnS20.Text = Chr(btnS20.Tag)
        btnS21.Text = Chr(btnS21.Tag)

    End Sub

    Private Sub umToggleClick(sender As Object, e As EventArgs) Handles umToggle.Click
        ' Hiding the panel shows the main number keys again.
        grpBox1.Visible = False
    End Sub
    Private Sub numbersClick(sender As Object, e As EventArgs) Handles btnN0.Click, btnN1.Click, btnN2.Click, btnN3.Click, btnN4.Click, btnN5.Click, btnN6.Click, btnN7.Click, btnN8.Click, btnN9.Click, btnS1.Click
        ' The button caption is typed into the window that has focus, using SendKeys syntax.
        SendKeys.SendWait(sender.Text)
    End Sub

    Private Sub symbolClick(sender As Object, e As EventArgs) Handles btnS2.Click, btnS3.Click, btnS4.Click, btnS5.Click, btnS6.Click, btnS7.Click, btnS8.Click, btnS9.Click, btnS10.Click, btnS11.Click, btnS12.Click, btnS13.Click, btnS14.Click, btnS15.Click, btnS16.Click, btnS17.Click, btnS18.Click, btnS19.Click, btnS20.Click, btnS21.Click, btnS22.Click, btnS23.Click, btnS24.Click, btnS25.Click, btnS26.Click, btnS27.Click, btnS28.Click, btnS29.Click, btnS30.Click, btnS31.Click

        ' A numeric Tag is a character code and is sent as that single character, while any other
        ' Tag is passed to SendKeys as written, so it may use SendKeys brace syntax.
        If IsNumeric(sender.Tag) Then
            SendKeys.SendWait(Chr(sender.Tag))
        Else
            SendKeys.SendWait(sender.Tag)
        End If
    End Sub

End Class
