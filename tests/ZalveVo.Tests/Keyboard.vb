''' <summary>
''' The keyboard as the program starts it: taky shown, so that taky_Load has run, over the
''' settings that a test has set.
''' </summary>
Friend Module Keyboard

    Friend ReadOnly Property Settings As ZalveVo.My.MySettings
        Get
            Return ZalveVo.My.MySettings.Default
        End Get
    End Property

    ''' <summary>Settings as on a first start: every user setting saved at its default.</summary>
    Friend Sub FirstStart()
        Settings.uxy = Point.Empty
        Settings.ulayout = 1
        Settings.ufontsize = 14
        Settings.version = ""
        Settings.Save()
    End Sub

    Friend Function Shown() As ZalveVo.taky
        Dim f As New ZalveVo.taky()
        f.Show()
        Return f
    End Function

    ''' <summary>An item of the status strip's menus, found by its name.</summary>
    Friend Function MenuItem(f As ZalveVo.taky, name As String) As ToolStripMenuItem
        For Each menu As ToolStripDropDownItem In CType(f.Controls("statusStrip1"), StatusStrip).Items.OfType(Of ToolStripDropDownItem)()
            If menu.DropDownItems.ContainsKey(name) Then Return CType(menu.DropDownItems(name), ToolStripMenuItem)
        Next
        Return Nothing
    End Function

    Friend Function Captions(ParamArray keys As Button()) As String
        Return String.Join(" ", Array.ConvertAll(keys, Function(k) k.Text))
    End Function

    Friend Function Vowels(f As ZalveVo.taky) As String
        Return Captions(f.uu1, f.uu2, f.uu3, f.uu4, f.uu5, f.uu6, f.uu7, f.uu8, f.uu9, f.uu10, f.uu11, f.uu12)
    End Function

    Friend Function Consonants(f As ZalveVo.taky) As String
        Return Captions(f.mm1, f.mm2, f.mm3, f.mm4, f.mm5, f.mm6, f.mm7, f.mm8, f.mm9, f.mm10, f.mm11, f.mm12, f.mm13, f.mm14, f.mm15, f.mm16, f.mm17, f.mm18)
    End Function

End Module
