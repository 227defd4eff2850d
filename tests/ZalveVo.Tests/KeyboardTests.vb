<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class KeyboardTests

    ''' <summary>The keyboard as the program starts it: settings as saved, form shown so that taky_Load runs.</summary>
    Private Shared Function Started(Optional layout As Integer = 1) As ZalveVo.taky
        ZalveVo.My.MySettings.Default.Reset()
        ZalveVo.My.MySettings.Default.ulayout = layout
        Dim f As New ZalveVo.taky()
        f.Show()
        Return f
    End Function

    Private Shared Function Captions(ParamArray keys As Button()) As String
        Return String.Join(" ", Array.ConvertAll(keys, Function(k) k.Text))
    End Function

    Private Shared Function Vowels(f As ZalveVo.taky) As String
        Return Captions(f.uu1, f.uu2, f.uu3, f.uu4, f.uu5, f.uu6, f.uu7, f.uu8, f.uu9, f.uu10, f.uu11, f.uu12)
    End Function

    Private Shared Function Consonants(f As ZalveVo.taky) As String
        Return Captions(f.mm1, f.mm2, f.mm3, f.mm4, f.mm5, f.mm6, f.mm7, f.mm8, f.mm9, f.mm10, f.mm11, f.mm12, f.mm13, f.mm14, f.mm15, f.mm16, f.mm17, f.mm18)
    End Function

    <Fact>
    Public Sub StartCaptionsTheKeysInTheSavedLayout()
        Using f = Started(layout:=3)
            Assert.Equal("அ ஆ இ ஈ உ ஊ எ ஏ ஐ ஒ ஓ ஔ", Vowels(f))
            Assert.Equal("க ங ச ஞ ட ண த ந ப ம ய ர ல வ ழ ள ற ன", Consonants(f))
            ' vertical: one vowel column, the consonants two abreast beside it
            Assert.Equal(New Point(0, f.uu1.Bottom + 2), f.uu2.Location)
            Assert.Equal(New Point(f.uu1.Right + 2, f.mm1.Bottom + 2), f.mm3.Location)
        End Using
    End Sub

End Class
