<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class KeyboardTests

    Public Sub New()
        Settings.Reset()
    End Sub

    <Fact>
    Public Sub StartCaptionsTheKeysInTheSavedLayout()
        Settings.ulayout = 3
        Using f = Shown()
            Assert.Equal("அ ஆ இ ஈ உ ஊ எ ஏ ஐ ஒ ஓ ஔ", Vowels(f))
            Assert.Equal("க ங ச ஞ ட ண த ந ப ம ய ர ல வ ழ ள ற ன", Consonants(f))
            ' vertical: one vowel column, the consonants two abreast beside it
            Assert.Equal(New Point(0, f.uu1.Bottom + 2), f.uu2.Location)
            Assert.Equal(New Point(f.uu1.Right + 2, f.mm1.Bottom + 2), f.mm3.Location)
        End Using
    End Sub

End Class
