''' <summary>
''' White pixels show through, since TransparencyKey is White.
''' </summary>
Public NotInheritable Class mySplashScreen

    ''' <summary>
    ''' The path resolves against the program's folder, so a start from any working directory finds it.
    ''' </summary>
    Private Sub mySplashScreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Splash screen background image must be set at runtime. Otherwise, Visual Studio
        ' will try to load it while we're trying to edit it, which in some cases results in a 
        ' crash of Visual Studio. This makes it difficult to edit the form.
        Me.BackgroundImage = Image.FromFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Resources/vvv.png"))

        ' we use "zoom" sizing here
        Me.BackgroundImageLayout = ImageLayout.Zoom

    End Sub


End Class
