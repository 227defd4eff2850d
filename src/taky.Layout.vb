' Arranges the controls of a form that does not take focus into one of three key layouts, picked
' from a menu and saved to the "ulayout" setting, and resets the uu1 to uu12 labels from their
' Tags. LayoutChgClick checks the chosen menu item, saves the choice and then runs the matching
' layout routine. Each routine moves a running x1/y1 cursor: it places a control, steps right by
' that control's width plus a gap, and at the start of each new row it returns to a column's left
' edge and steps down by one height from the row above. The main grid is placed first, then the
' form is fitted to its contents, and the btnN/btnS group is repositioned last from y = 14.
' Several sizes are derived from other controls, so their widths and heights must be final before
' the routines run.
Partial Public Class taky
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets a method bind to this menu item's events with a Handles clause.
    ''' </summary>
    Private WithEvents mItemMey As ToolStripMenuItem



    ''' <summary>
    ''' Windows Forms reads CreateParams when the window handle is created, so the extended style
    ''' takes effect at creation and not on a later property change.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            'フォーカスを奪わないウィンドウにします
            Dim cp As CreateParams = MyBase.CreateParams
            ' The bit is ORed in, so the extended styles the base form sets are kept.
            cp.ExStyle = cp.ExStyle Or &H8000000
            Return cp
        End Get
    End Property


    ''' <summary>
    ''' Restores each uu1 to uu12 label from field 1 of its comma-separated Tag, e.g. Tag "a,b"
    ''' gives "b". Every Tag needs at least two fields: a shorter one makes tagParts(1) throw
    ''' IndexOutOfRangeException, and a Tag of Nothing throws NullReferenceException. uu0's label is
    ''' not touched. selectedMey is cleared as well.
    ''' </summary>
    Private Sub resetUri()
        selectedMey = ""
        ' tagParts is a class-level field that every step overwrites, so after this method returns
        ' it holds the split Tag of uu12.
        tagParts = uu1.Tag.ToString().Split(","c)
        uu1.Text = tagParts(1)
        tagParts = uu2.Tag.ToString().Split(","c)
        uu2.Text = tagParts(1)
        tagParts = uu3.Tag.ToString().Split(","c)
        uu3.Text = tagParts(1)
        tagParts = uu4.Tag.ToString().Split(","c)
        uu4.Text = tagParts(1)
        tagParts = uu5.Tag.ToString().Split(","c)
        uu5.Text = tagParts(1)
        tagParts = uu6.Tag.ToString().Split(","c)
        uu6.Text = tagParts(1)
        tagParts = uu7.Tag.ToString().Split(","c)
        uu7.Text = tagParts(1)
        tagParts = uu8.Tag.ToString().Split(","c)
        uu8.Text = tagParts(1)
        tagParts = uu9.Tag.ToString().Split(","c)
        uu9.Text = tagParts(1)
        tagParts = uu10.Tag.ToString().Split(","c)
        uu10.Text = tagParts(1)
        tagParts = uu11.Tag.ToString().Split(","c)
        uu11.Text = tagParts(1)
        tagParts = uu12.Tag.ToString().Split(","c)
        uu12.Text = tagParts(1)
    End Sub


    ''' <summary>
    ''' sender is typed Object, so Checked and Tag are reached by late binding; each of the three
    ''' items needs a Tag of 1, 2 or 3. For example, Tag "2" is saved as 2 and runs LayoutSquare.
    ''' Any other Tag still hides grpBox1 and saves the value, but moves no controls.
    ''' </summary>
    Private Sub LayoutChgClick(sender As Object, e As EventArgs) Handles mItemScreenSquare.Click, mItemScreenVertical.Click, mItemScreenDefault.Click
        '配置位置が指定された時の処理
        mItemScreenDefault.Checked = False
        ' All three items are cleared before the sender is checked, so the menu behaves like a
        ' radio group with one checked item.
        mItemScreenSquare.Checked = False
        mItemScreenVertical.Checked = False

        sender.Checked = True
        ' The setting is saved before any layout runs, so the choice is kept even if the layout
        ' step throws; Convert.ToInt32 turns a Tag of Nothing into 0.
        My.Settings("ulayout") = Convert.ToInt32(sender.Tag)
        My.Settings.Save()

        ' grpBox1 is hidden on every path, including a Tag that matches no layout.
        grpBox1.Visible = False
        If sender.Tag = 1 Then
            LayoutHorizontal()
        ElseIf sender.Tag = 2 Then
            LayoutSquare()
        ElseIf sender.Tag = 3 Then
            LayoutVertical()
        End If

    End Sub


    ''' <summary>
    ''' Builds the wide layout: a 3-column by 4-row uu grid, then a row holding uu0, s1, btnSymbols
    ''' and uReset, with a 6-column mm grid to the right of uu3, one row of g keys under it and then
    ''' Space, Backspace and Enter. With a 2-pixel gap and uu widths of 40, uu2 sits at x = 42 and
    ''' uu3 at x = 84.
    ''' </summary>
    Private Sub LayoutHorizontal()
        Dim x1, y1 As Integer
        x1 = 0
        y1 = 0
        uu1.Location = New Point(x1, y1)
        x1 = x1 + uu1.Width + 2
        uu2.Location = New Point(x1, y1)
        x1 = x1 + uu2.Width + 2
        uu3.Location = New Point(x1, y1)

        '改行
        x1 = 0
        ' The step down uses a single control's height, so every control in a row is expected to
        ' share that height.
        y1 = y1 + uu1.Height + 2
        uu4.Location = New Point(x1, y1)
        x1 = x1 + uu4.Width + 2
        uu5.Location = New Point(x1, y1)
        x1 = x1 + uu5.Width + 2
        uu6.Location = New Point(x1, y1)

        '改行
        x1 = 0
        y1 = y1 + uu6.Height + 2
        uu7.Location = New Point(x1, y1)
        x1 = x1 + uu7.Width + 2
        uu8.Location = New Point(x1, y1)
        x1 = x1 + uu8.Width + 2
        uu9.Location = New Point(x1, y1)

        '改行
        x1 = 0
        y1 = y1 + uu9.Height + 2
        uu10.Location = New Point(x1, y1)
        x1 = x1 + uu10.Width + 2
        uu11.Location = New Point(x1, y1)
        x1 = x1 + uu11.Width + 2
        uu12.Location = New Point(x1, y1)

        '改行
        x1 = 0
        y1 = y1 + uu12.Height + 2
        uu0.Location = New Point(x1, y1)
        ' s1 starts halfway across uu10's column. The division yields a Double, so for uu10 at x =
        ' 0 with width 41 the value is 21.5, and CInt rounds it to the even number 22.
        s1.Location = New Point(CInt(uu10.Location.X + uu10.Width / 2 + 1), y1)
        ' btnSymbols and uReset step by the widths of uu10 and uu11, so they line up with the
        ' second and third uu columns only when those widths match.
        x1 = x1 + uu10.Width + 2
        btnSymbols.Location = New Point(x1, y1)
        x1 = x1 + uu11.Width + 2
        uReset.Location = New Point(x1, y1)

        '改行
        x1 = uu3.Location.X + uu3.Width + 2
        y1 = 0
        mm1.Location = New Point(x1, y1)
        x1 = x1 + mm1.Width + 2
        mm2.Location = New Point(x1, y1)
        x1 = x1 + mm2.Width + 2
        mm3.Location = New Point(x1, y1)
        x1 = x1 + mm3.Width + 2
        mm4.Location = New Point(x1, y1)
        x1 = x1 + mm4.Width + 2
        mm5.Location = New Point(x1, y1)
        x1 = x1 + mm5.Width + 2
        mm6.Location = New Point(x1, y1)

        '改行
        x1 = mm1.Location.X
        y1 = y1 + mm1.Height + 2
        mm7.Location = New Point(x1, y1)
        x1 = x1 + mm7.Width + 2
        mm8.Location = New Point(x1, y1)
        x1 = x1 + mm8.Width + 2
        mm9.Location = New Point(x1, y1)
        x1 = x1 + mm9.Width + 2
        mm10.Location = New Point(x1, y1)
        x1 = x1 + mm10.Width + 2
        mm11.Location = New Point(x1, y1)
        x1 = x1 + mm11.Width + 2
        mm12.Location = New Point(x1, y1)

        '改行
        x1 = mm7.Location.X
        y1 = y1 + mm7.Height + 2
        mm13.Location = New Point(x1, y1)
        x1 = x1 + mm13.Width + 2
        mm14.Location = New Point(x1, y1)
        x1 = x1 + mm14.Width + 2
        mm15.Location = New Point(x1, y1)
        x1 = x1 + mm15.Width + 2
        mm16.Location = New Point(x1, y1)
        x1 = x1 + mm16.Width + 2
        mm17.Location = New Point(x1, y1)
        x1 = x1 + mm17.Width + 2
        mm18.Location = New Point(x1, y1)


        '改行
        x1 = mm13.Location.X
        y1 = y1 + mm13.Height + 2
        g1.Location = New Point(x1, y1)
        x1 = x1 + g1.Width + 2
        g2.Location = New Point(x1, y1)
        x1 = x1 + g2.Width + 2
        g3.Location = New Point(x1, y1)
        x1 = x1 + g3.Width + 2
        g4.Location = New Point(x1, y1)
        x1 = x1 + g4.Width + 2
        g5.Location = New Point(x1, y1)
        x1 = x1 + g5.Width + 2
        g6.Location = New Point(x1, y1)

        '改行
        x1 = g1.Location.X
        y1 = y1 + g1.Height + 2
        btnSpace.Location = New Point(x1, y1)
        ' Each wide key spans two g columns plus the gap between them: with g widths of 40, Space
        ' is 82 wide and its right edge meets g2's.
        btnSpace.Width = g1.Width + g2.Width + 2
        ' Heights are set again here because LayoutSquare changes the heights of Backspace and
        ' Enter, and switching back must undo that.
        btnSpace.Height = uReset.Height

        x1 = x1 + btnSpace.Width + 2
        btnBackspace.Location = New Point(x1, y1)
        btnBackspace.Width = g3.Width + g4.Width + 2
        btnBackspace.Height = btnSpace.Height
        x1 = x1 + btnBackspace.Width + 2
        btnEnter.Location = New Point(x1, y1)
        btnEnter.Width = g5.Width + g6.Width + 2
        btnEnter.Height = btnSpace.Height

        ' GrowAndShrink lets the form fit the placed controls even when the new layout is smaller
        ' than the old one. The size is read back and then fixed with AutoSize off, and
        ' statusStrip1's height plus 2 is added below the measured height.
        Me.AutoSize = True
        Me.AutoSizeMode = Windows.Forms.AutoSizeMode.GrowAndShrink
        x1 = Me.Width
        y1 = Me.Height
        Me.AutoSize = False
        Me.AutoSizeMode = Windows.Forms.AutoSizeMode.GrowOnly
        Me.Width = x1
        Me.Height = y1 + statusStrip1.Height + 2


        '旧ボタンの再配置
        x1 = 0
        ' This second group uses 1-pixel row gaps here, while LayoutSquare uses 2, so switching
        ' layouts changes its spacing.
        y1 = 14
        btnN1.Location = New Point(x1, y1)
        x1 = x1 + btnN1.Width + 2
        btnN2.Location = New Point(x1, y1)
        x1 = x1 + btnN2.Width + 2
        btnN3.Location = New Point(x1, y1)

        '改行
        x1 = 0
        y1 = y1 + btnN1.Height + 1
        btnN4.Location = New Point(x1, y1)
        x1 = x1 + btnN4.Width + 2
        btnN5.Location = New Point(x1, y1)
        x1 = x1 + btnN5.Width + 2
        btnN6.Location = New Point(x1, y1)

        '改行
        x1 = 0
        y1 = y1 + btnN4.Height + 1
        btnN7.Location = New Point(x1, y1)
        x1 = x1 + btnN7.Width + 2
        btnN8.Location = New Point(x1, y1)
        x1 = x1 + btnN8.Width + 2
        btnN9.Location = New Point(x1, y1)

        '改行
        x1 = 0
        y1 = y1 + btnN7.Height + 1
        btnN0.Location = New Point(x1, y1)
        x1 = x1 + btnN0.Width + 2
        btnS1.Location = New Point(x1, y1)
        x1 = x1 + btnS1.Width + 2
        umToggle.Location = New Point(x1, y1)

        '改行
        x1 = btnN3.Location.X + btnN3.Width + 2
        ' The btnS block starts right of btnN3 with 1-pixel column gaps, and each later row starts
        ' under the first button of the row above.
        y1 = 14
        btnS2.Location = New Point(x1, y1)
        x1 = x1 + btnS2.Width + 1
        btnS3.Location = New Point(x1, y1)
        x1 = x1 + btnS3.Width + 1
        btnS4.Location = New Point(x1, y1)
        x1 = x1 + btnS4.Width + 1
        btnS5.Location = New Point(x1, y1)
        x1 = x1 + btnS5.Width + 1
        btnS6.Location = New Point(x1, y1)
        x1 = x1 + btnS6.Width + 1
        btnS7.Location = New Point(x1, y1)

        '改行
        x1 = btnS2.Location.X
        y1 = btnS2.Location.Y + btnS2.Height + 1
        btnS8.Location = New Point(x1, y1)
        x1 = x1 + btnS8.Width + 1
        btnS9.Location = New Point(x1, y1)
        x1 = x1 + btnS9.Width + 1
        btnS10.Location = New Point(x1, y1)
        ' LayoutSquare makes btnS10 to btnS13 double height, so they are set back to btnS9's
        ' height for this layout.
        btnS10.Height = btnS9.Height
        x1 = x1 + btnS10.Width + 1
        btnS11.Location = New Point(x1, y1)
        btnS11.Height = btnS10.Height
        x1 = x1 + btnS11.Width + 1
        btnS12.Location = New Point(x1, y1)
        btnS12.Height = btnS10.Height
        x1 = x1 + btnS12.Width + 1
        btnS13.Location = New Point(x1, y1)
        btnS13.Height = btnS10.Height

        '改行
        x1 = btnS8.Location.X
        y1 = btnS8.Location.Y + btnS8.Height + 1
        btnS14.Location = New Point(x1, y1)
        x1 = x1 + btnS14.Width + 1
        btnS15.Location = New Point(x1, y1)
        x1 = x1 + btnS15.Width + 1
        btnS16.Location = New Point(x1, y1)
        x1 = x1 + btnS16.Width + 1
        btnS17.Location = New Point(x1, y1)
        x1 = x1 + btnS17.Width + 1
        btnS18.Location = New Point(x1, y1)
        x1 = x1 + btnS18.Width + 1
        btnS19.Location = New Point(x1, y1)

        '改行
        x1 = btnS14.Location.X
        y1 = btnS14.Location.Y + btnS14.Height + 1
        btnS20.Location = New Point(x1, y1)
        x1 = x1 + btnS20.Width + 1
        btnS21.Location = New Point(x1, y1)
        x1 = x1 + btnS21.Width + 1
        btnS22.Location = New Point(x1, y1)
        x1 = x1 + btnS22.Width + 1
        btnS23.Location = New Point(x1, y1)
        x1 = x1 + btnS23.Width + 1
        btnS24.Location = New Point(x1, y1)
        x1 = x1 + btnS24.Width + 1
        btnS25.Location = New Point(x1, y1)

        '改行
        x1 = btnS20.Location.X
        y1 = btnS20.Location.Y + btnS20.Height + 1
        btnS26.Location = New Point(x1, y1)
        x1 = x1 + btnS26.Width + 1
        btnS27.Location = New Point(x1, y1)
        x1 = x1 + btnS27.Width + 1
        btnS28.Location = New Point(x1, y1)
        x1 = x1 + btnS28.Width + 1
        btnS29.Location = New Point(x1, y1)
        x1 = x1 + btnS29.Width + 1
        btnS30.Location = New Point(x1, y1)
        x1 = x1 + btnS30.Width + 1
        btnS31.Location = New Point(x1, y1)

    End Sub
    ''' <summary>
    ''' Builds the narrow layout: a 2-column by 6-row uu grid, a row for uu0, s1 and btnSymbols, a
    ''' row for uReset and Space, and a 4-column mm grid right of uu2. mm17 and mm18 share a row
    ''' with g1 and g2, and g3 to g6 fill the next row, with Backspace and Enter below them.
    ''' </summary>
    Private Sub LayoutSquare()
        Dim x1, y1 As Integer
        x1 = 0
        y1 = 0
        uu1.Location = New Point(x1, y1)
        x1 = x1 + uu1.Width + 2
        uu2.Location = New Point(x1, y1)

        '改行
        x1 = 0
        y1 = y1 + uu1.Height + 2
        uu3.Location = New Point(x1, y1)
        x1 = x1 + uu3.Width + 2
        uu4.Location = New Point(x1, y1)


        '改行
        x1 = 0
        y1 = y1 + uu3.Height + 2
        uu5.Location = New Point(x1, y1)
        x1 = x1 + uu5.Width + 2
        uu6.Location = New Point(x1, y1)

        '改行
        x1 = 0
        y1 = y1 + uu5.Height + 2
        uu7.Location = New Point(x1, y1)
        x1 = x1 + uu7.Width + 2
        uu8.Location = New Point(x1, y1)

        '改行
        x1 = 0
        y1 = y1 + uu7.Height + 2
        uu9.Location = New Point(x1, y1)
        x1 = x1 + uu9.Width + 2
        uu10.Location = New Point(x1, y1)

        '改行
        x1 = 0
        y1 = y1 + uu9.Height + 2
        uu11.Location = New Point(x1, y1)
        x1 = x1 + uu11.Width + 2
        uu12.Location = New Point(x1, y1)

        '改行
        x1 = 0
        y1 = y1 + uu11.Height + 2
        uu0.Location = New Point(x1, y1)
        ' s1 takes its half-column offset from uu11, which starts the last uu row at x = 0 in this
        ' layout.
        s1.Location = New Point(CInt(uu11.Location.X + uu11.Width / 2 + 1), y1)
        x1 = x1 + uu11.Width + 2
        btnSymbols.Location = New Point(x1, y1)

        '改行
        x1 = 0
        y1 = y1 + uu0.Height + 2
        uReset.Location = New Point(x1, y1)
        x1 = x1 + uReset.Width + 2
        btnSpace.Location = New Point(x1, y1)

        '改行
        x1 = uu2.Location.X + uu2.Width + 2
        y1 = 0
        mm1.Location = New Point(x1, y1)
        x1 = x1 + mm1.Width + 2
        mm2.Location = New Point(x1, y1)
        x1 = x1 + mm2.Width + 2
        mm3.Location = New Point(x1, y1)
        x1 = x1 + mm3.Width + 2
        mm4.Location = New Point(x1, y1)

        '改行
        x1 = mm1.Location.X
        y1 = y1 + mm1.Height + 2
        mm5.Location = New Point(x1, y1)
        x1 = x1 + mm5.Width + 2
        mm6.Location = New Point(x1, y1)
        x1 = x1 + mm6.Width + 2
        mm7.Location = New Point(x1, y1)
        x1 = x1 + mm7.Width + 2
        mm8.Location = New Point(x1, y1)

        '改行
        x1 = mm5.Location.X
        y1 = y1 + mm5.Height + 2
        mm9.Location = New Point(x1, y1)
        x1 = x1 + mm9.Width + 2
        mm10.Location = New Point(x1, y1)
        x1 = x1 + mm10.Width + 2
        mm11.Location = New Point(x1, y1)
        x1 = x1 + mm11.Width + 2
        mm12.Location = New Point(x1, y1)


        '改行
        x1 = mm9.Location.X
        y1 = y1 + mm9.Height + 2
        mm13.Location = New Point(x1, y1)
        x1 = x1 + mm13.Width + 2
        mm14.Location = New Point(x1, y1)
        x1 = x1 + mm14.Width + 2
        mm15.Location = New Point(x1, y1)
        x1 = x1 + mm15.Width + 2
        mm16.Location = New Point(x1, y1)

        '改行
        x1 = mm13.Location.X
        y1 = y1 + mm13.Height + 2
        mm17.Location = New Point(x1, y1)
        x1 = x1 + mm17.Width + 2
        mm18.Location = New Point(x1, y1)
        x1 = x1 + mm18.Width + 2
        g1.Location = New Point(x1, y1)
        x1 = x1 + g1.Width + 2
        g2.Location = New Point(x1, y1)

        '改行
        x1 = mm17.Location.X
        y1 = y1 + mm17.Height + 2
        g3.Location = New Point(x1, y1)
        x1 = x1 + g3.Width + 2
        g4.Location = New Point(x1, y1)
        x1 = x1 + g4.Width + 2
        g5.Location = New Point(x1, y1)
        x1 = x1 + g5.Width + 2
        g6.Location = New Point(x1, y1)


        '改行
        x1 = g3.Location.X
        y1 = y1 + g3.Height + 2
        btnBackspace.Location = New Point(x1, y1)
        btnBackspace.Width = g3.Width + g4.Width + 2
        btnBackspace.Height = s1.Height
        ' Space sits right of uReset and spans one uu column plus Backspace's width and a gap;
        ' with uu12 at 40 and Backspace at 82 that gives 124. Backspace's width must therefore be
        ' set first.
        btnSpace.Width = uu12.Width + btnBackspace.Width + 2
        btnSpace.Height = uReset.Height
        x1 = x1 + btnBackspace.Width + 2
        btnEnter.Location = New Point(x1, y1)
        btnEnter.Width = g5.Width + g6.Width + 2
        ' Enter is as tall as Space and Backspace together, so it stands taller than the Backspace
        ' beside it.
        btnEnter.Height = btnSpace.Height + btnBackspace.Height

        Me.AutoSize = True
        Me.AutoSizeMode = Windows.Forms.AutoSizeMode.GrowAndShrink
        x1 = Me.Width
        y1 = Me.Height
        Me.AutoSize = False
        Me.AutoSizeMode = Windows.Forms.AutoSizeMode.GrowOnly
        ' The fitted width is trimmed by 2 pixels here, while LayoutHorizontal keeps the fitted
        ' width unchanged.
        Me.Width = x1 - 2
        Me.Height = y1 + statusStrip1.Height + 2

        '旧ボタンの再配置
        x1 = 0
        y1 = 14
        btnN1.Location = New Point(x1, y1)
        x1 = x1 + btnN1.Width + 2
        btnN2.Location = New Point(x1, y1)
        x1 = x1 + btnN2.Width + 2
        btnN3.Location = New Point(x1, y1)

        '改行
        x1 = 0
        y1 = y1 + btnN1.Height + 2
        btnN4.Location = New Point(x1, y1)
        x1 = x1 + btnN4.Width + 2
        btnN5.Location = New Point(x1, y1)
        x1 = x1 + btnN5.Width + 2
        btnN6.Location = New Point(x1, y1)

        '改行
        x1 = 0
        y1 = y1 + btnN4.Height + 2
        btnN7.Location = New Point(x1, y1)
        x1 = x1 + btnN7.Width + 2
        btnN8.Location = New Point(x1, y1)
        x1 = x1 + btnN8.Width + 2
        btnN9.Location = New Point(x1, y1)

        '改行
        x1 = 0
        y1 = y1 + btnN7.Height + 2
        btnN0.Location = New Point(x1, y1)
        x1 = x1 + btnN0.Width + 2
        btnS1.Location = New Point(x1, y1)
        x1 = x1 + btnS1.Width + 2
        umToggle.Location = New Point(x1, y1)

        '改行
        x1 = btnN3.Location.X + btnN3.Width + 2
        ' btnS10 to btnS13 form a 2-by-2 block right of btnN3. Each key spans two btnN rows plus
        ' the gap, so with btnN heights of 30 they are 62 tall.
        y1 = btnN3.Location.Y
        btnS10.Location = New Point(x1, y1)
        btnS10.Height = btnN3.Height + btnN6.Height + 2
        x1 = x1 + btnS10.Width + 1
        btnS11.Location = New Point(x1, y1)
        btnS11.Height = btnS10.Height
        '改行
        x1 = btnS10.Location.X
        ' The second row of the block starts below the stretched btnS10, so btnS10's height must
        ' be set before this step.
        y1 = btnS10.Location.Y + btnS10.Height + 2
        btnS12.Location = New Point(x1, y1)
        btnS12.Height = btnS10.Height
        x1 = x1 + btnS12.Width + 1
        btnS13.Location = New Point(x1, y1)
        btnS13.Height = btnS10.Height

        '改行
        x1 = 0
        ' btnS2 to btnS8 move to a full-width row under btnN0, and btnS9 starts the next row ahead
        ' of btnS14. Column gaps here are 2 pixels and row gaps are 1.
        y1 = btnN0.Location.Y + btnN0.Height + 2
        btnS2.Location = New Point(x1, y1)
        x1 = x1 + btnS2.Width + 2
        btnS3.Location = New Point(x1, y1)
        x1 = x1 + btnS3.Width + 2
        btnS4.Location = New Point(x1, y1)
        x1 = x1 + btnS4.Width + 2
        btnS5.Location = New Point(x1, y1)
        x1 = x1 + btnS5.Width + 2
        btnS6.Location = New Point(x1, y1)
        x1 = x1 + btnS6.Width + 2
        btnS7.Location = New Point(x1, y1)
        x1 = x1 + btnS7.Width + 2
        btnS8.Location = New Point(x1, y1)

        '改行
        x1 = btnS2.Location.X
        y1 = btnS2.Location.Y + btnS2.Height + 1
        btnS9.Location = New Point(x1, y1)
        x1 = x1 + btnS9.Width + 2
        btnS14.Location = New Point(x1, y1)
        x1 = x1 + btnS14.Width + 2
        btnS15.Location = New Point(x1, y1)
        x1 = x1 + btnS15.Width + 2
        btnS16.Location = New Point(x1, y1)
        x1 = x1 + btnS16.Width + 2
        btnS17.Location = New Point(x1, y1)
        x1 = x1 + btnS17.Width + 2
        btnS18.Location = New Point(x1, y1)
        x1 = x1 + btnS18.Width + 2
        btnS19.Location = New Point(x1, y1)

        '改行
        x1 = btnS9.Location.X
        y1 = btnS9.Location.Y + btnS9.Height + 1
        btnS20.Location = New Point(x1, y1)
        x1 = x1 + btnS20.Width + 2
        btnS21.Location = New Point(x1, y1)
        x1 = x1 + btnS21.Width + 2
        btnS22.Location = New Point(x1, y1)
        x1 = x1 + btnS22.Width + 2
        btnS23.Location = New Point(x1, y1)
        x1 = x1 + btnS23.Width + 2
        btnS24.Location = New Point(x1, y1)
        x1 = x1 + btnS24.Width + 2
        btnS25.Location = New Point(x1, y1)
        x1 = x1 + btnS25.Width + 2
        btnS26.Location = New Point(x1, y1)

        '改行
        x1 = btnS20.Location.X
        y1 = btnS20.Location.Y + btnS20.Height + 1
        btnS27.Location = New Point(x1, y1)
        x1 = x1 + btnS27.Width + 2
        btnS28.Location = New Point(x1, y1)
        x1 = x1 + btnS28.Width + 2
        btnS29.Location = New Point(x1, y1)
        x1 = x1 + btnS29.Width + 2
        btnS30.Location = New Point(x1, y1)
        x1 = x1 + btnS30.Width + 2
        btnS31.Location = New Point(x1, y1)

    End Sub


End Class
