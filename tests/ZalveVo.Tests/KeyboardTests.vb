<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test gets a fresh instance, so the constructor saves first-start settings before every
''' test. Parallel runs are off because all tests share MySettings.Default and its saved file.
''' </summary>
Public Class KeyboardTests

    Private Const PlainVowels As String = "அ ஆ இ ஈ உ ஊ எ ஏ ஐ ஒ ஓ ஔ"
    Private Const PlainConsonants As String = "க ங ச ஞ ட ண த ந ப ம ய ர ல வ ழ ள ற ன"
    ''' <summary>
    ''' The expected vowel captions after mm1 is clicked: meyClick joins mm1's Tag with the first
    ''' comma-separated field of each uu key's Tag.
    ''' </summary>
    Private Const VowelsAfterKa As String = "க் கா கி கீ கு கூ கெ கே கை கொ கோ கௌ"

    Public Sub New()
        FirstStart()
    End Sub

    <Fact>
    Public Sub StartCaptionsTheKeysInTheSavedLayout()
        ' This is set after FirstStart has saved, so only the in-memory value changes. taky_Load
        ' reads 3 when Shown runs, and the checks below follow LayoutVertical's 2 px steps.
        Settings.ulayout = 3
        Using f = Shown()
            Assert.Equal(PlainVowels, Vowels(f))
            Assert.Equal(PlainConsonants, Consonants(f))
            ' vertical: one vowel column, the consonants two abreast beside it
            Assert.Equal(New Point(0, f.uu1.Bottom + 2), f.uu2.Location)
            ' mm3 starts the second consonant row. Its x is 2 px past uu1's right edge, and its y
            ' is mm1's bottom plus 2.
            Assert.Equal(New Point(f.uu1.Right + 2, f.mm1.Bottom + 2), f.mm3.Location)
        End Using
    End Sub

    <Fact>
    Public Sub StartFromAnotherFolderFindsTheSplashImageAndTheIcon()
        Dim here = Environment.CurrentDirectory
        ' The working directory is restored in Finally, so a failing assert cannot leave later
        ' tests running from the temp folder.
        Environment.CurrentDirectory = IO.Path.GetTempPath()
        Try
            Using splash As New ZalveVo.mySplashScreen(), f = Shown()
                splash.Show()
                Assert.NotNull(splash.BackgroundImage)
                Assert.True(f.Visible)
            End Using
        Finally
            Environment.CurrentDirectory = here
        End Try
    End Sub

    <Fact>
    Public Sub ConsonantKeyCaptionsTheVowelKeysWithItsSigns()
        Using f = Shown()
            f.mm1.PerformClick()
            Assert.Equal(VowelsAfterKa, Vowels(f))
            ' g5 is also handled by meyClick, so uu1's caption becomes g5's Tag followed by uu1's
            ' first tag field.
            f.g5.PerformClick()
            Assert.Equal("க்ஷ்", f.uu1.Text)
        End Using
    End Sub

    <Theory>
    <InlineData("uu2")>
    <InlineData("g6")>
    <InlineData("btnSpace")>
    <InlineData("uReset")>
    Public Sub OtherKeysPutTheVowelCaptionsBack(key As String)
        Using f = Shown()
            f.mm1.PerformClick()
            ' Each of these keys reaches resetUri by its own handler: uriClick,
            ' specialLetterClick, spKeysClick or uresetClick.
            CType(f.Controls(key), Button).PerformClick()
            Assert.Equal(PlainVowels, Vowels(f))
        End Using
    End Sub

    <Fact>
    Public Sub SymbolsPanelOpensOverTheKeysAndCloses()
        Using f = Shown()
            f.btnSymbols.PerformClick()
            Assert.True(f.grpBox1.Visible)
            Assert.Equal(New Rectangle(0, -14, f.Width, f.Height), f.grpBox1.Bounds)
            Assert.Equal(ChrW(&H201C) & ChrW(&H201D), f.btnS20.Text & f.btnS21.Text)
            For Each key In {f.btnN1, f.btnS1, f.btnS5, f.btnS20}
                key.PerformClick()
            Next
            ' The symbol clicks above only need to run without throwing. umToggle is the key
            ' expected to hide the panel.
            f.umToggle.PerformClick()
            Assert.False(f.grpBox1.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub LayoutMenuRearrangesTheKeysAndTheNextStartKeepsIt()
        Using f = Shown()
            Dim wide = f.Width
            f.btnSymbols.PerformClick()
            ' The symbol panel is opened first so that the check on grpBox1 shows that a layout
            ' change hides it.
            MenuItem(f, "mItemScreenSquare").PerformClick()
            ' square: two vowel columns, four consonant columns beside them
            Assert.Equal(New Point(0, f.uu1.Bottom + 2), f.uu3.Location)
            Assert.Equal(New Point(f.uu2.Right + 2, f.mm1.Bottom + 2), f.mm5.Location)
            Assert.True(f.Width < wide)
            Assert.False(f.grpBox1.Visible)
            Assert.False(MenuItem(f, "mItemScreenDefault").Checked)
        End Using
        ' Reload reads the saved values back, so a 2 here shows the menu click saved ulayout and
        ' did not only set it in memory.
        Settings.Reload()
        Assert.Equal(2, Settings.ulayout)
        Using f = Shown()
            Assert.True(MenuItem(f, "mItemScreenSquare").Checked)
            Assert.Equal(New Point(0, f.uu1.Bottom + 2), f.uu3.Location)
        End Using
    End Sub

    <Fact>
    Public Sub SizeMenuResizesTheKeysAndTheNextStartReplaysIt()
        Using f = Shown()
            Dim small = f.uu1.Size
            MenuItem(f, "mItemSizeXX").PerformClick()
            Assert.Equal(18, f.uu1.Font.SizeInPoints)
            Assert.True(f.uu1.Width > small.Width AndAlso f.uu1.Height > small.Height)
            Assert.Equal(f.mm1.Size, f.btnS2.Size)
            Assert.Equal(f.uu3.Right + 2, f.mm1.Left)
        End Using
        Settings.Reload()
        Assert.Equal(18, Settings.ufontsize)
        Using f = Shown()
            Assert.True(MenuItem(f, "mItemSizeXX").Checked)
            Assert.Equal(18, f.mm18.Font.SizeInPoints)
        End Using
        ' a stored size that no item has falls through to the largest
        Settings.ufontsize = 15
        Using f = Shown()
            Assert.True(MenuItem(f, "mItemSizeXX").Checked)
        End Using
    End Sub

    <Fact>
    Public Sub ModeMenuAddsAndTakesAwayThePulli()
        Using f = Shown()
            MenuItem(f, "mItemMey").PerformClick()
            Assert.Equal("க் ங் ச் ஞ் ட் ண் த் ந் ப் ம் ய் ர் ல் வ் ழ் ள் ற் ன்", Consonants(f))
            Assert.Equal("ஷ் ஸ் ஜ் ஹ் க்ஷ் ஸ்ரீ", Captions(f.g1, f.g2, f.g3, f.g4, f.g5, f.g6))
            Assert.Equal("அ/க்", f.umToggle.Text)
            MenuItem(f, "mItemUriMey").PerformClick()
            Assert.Equal(PlainConsonants, Consonants(f))
            Assert.Equal("அ/க", f.umToggle.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingThePulliModeTwiceChangesNothing()
        Using f = Shown()
            MenuItem(f, "mItemMey").PerformClick()
            ' The second click must leave the captions as they are. MeyToggle exits early once the
            ' first field of uu1's Tag is blank, so no consonant gets a second mark.
            MenuItem(f, "mItemMey").PerformClick()
            MenuItem(f, "mItemUriMey").PerformClick()
            Assert.Equal(PlainConsonants, Consonants(f))
            f.mm1.PerformClick()
            Assert.Equal(VowelsAfterKa, Vowels(f))
        End Using
    End Sub

    <Fact>
    Public Sub CopyrightLinkOpensTheAboutBox()
        Using f = Shown()
            CType(f.Controls("statusStrip1"), StatusStrip).Items("brandbtn").PerformClick()
            ' Single fails if brandbtn opened no splash form or more than one.
            Using about = Application.OpenForms.OfType(Of ZalveVo.mySplashScreen)().Single()
                Assert.True(about.Visible)
                Assert.Equal("உரிமம்", about.Text)
                Dim text = about.Controls.OfType(Of RichTextBox)().Single()
                Assert.True(text.ReadOnly AndAlso text.DetectUrls)
                Assert.StartsWith("Introducing the Tamil Virtual Typing Keyboard", text.Text)
                ' The text takes its version from My.Application.Info.Version when brandbtn is
                ' clicked.
                Assert.Contains("Version 1.0.0.0 ", text.Text)
            End Using
        End Using
    End Sub

End Class
