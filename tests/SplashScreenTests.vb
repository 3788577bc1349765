''' <summary>
''' Builds the SplashScreen1 form and checks its background picture and labels, and loads every
''' Bitmap property of the assembly's generated resources class by reflection. The shared Label
''' helper looks up controls by name, searching nested containers too.
''' </summary>
Public Class SplashScreenTests

    Private Shared Function Label(ByVal form As Form, ByVal name As String) As String
        ' Find searches child controls recursively, and indexing (0) throws if no control has that
        ' name, which fails the test.
        Return form.Controls.Find(name, True)(0).Text
    End Function

    <Fact>
    Public Sub CarriesTheSplashPictureFromMyResources()
        Using splash As New SplashScreen1()
            Assert.NotNull(splash.Controls.Find("MainLayoutPanel", True)(0).BackgroundImage)
        End Using
    End Sub

    <Fact>
    Public Sub EveryPictureThatMyResourcesNamesLoads()
        Dim resources As Type = GetType(SplashScreen1).Assembly.GetType("Tela_Box.My.Resources.Resources")
        ' Only non-public shared properties are listed, so public resource properties would not be
        ' checked.
        For Each picture As PropertyInfo In resources.GetProperties(BindingFlags.NonPublic Or BindingFlags.Static)
            If picture.PropertyType Is GetType(Bitmap) Then Assert.NotNull(picture.GetValue(Nothing))
        Next
    End Sub

    <Fact>
    Public Sub ShowsTitleVersionAndCopyrightOfTheAssembly()
        Dim program As Assembly = GetType(SplashScreen1).Assembly
        Dim version As Version = program.GetName().Version
        Using splash As New SplashScreen1()
            splash.Show()
            Assert.Equal("Tela Box", Label(splash, "ApplicationTitle"))
            Assert.Equal("Version " & version.Major & "." & version.Minor, Label(splash, "Version"))
            Assert.Equal(program.GetCustomAttribute(Of AssemblyCopyrightAttribute)().Copyright, Label(splash, "Copyright"))
        End Using
    End Sub
End Class
