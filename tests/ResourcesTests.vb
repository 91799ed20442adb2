Imports System.Drawing
Imports System.Globalization
Imports Xunit

Public Class ResourcesTests

    ' Job 1: every image property of the module returns its image.
    <Fact>
    Public Sub EveryImagePropertyReturnsAnImage()
        Dim missing As New List(Of String)
        Dim count As Integer = 0
        For Each p In GetType(My.Resources.Resources).GetProperties()
            If p.PropertyType Is GetType(Bitmap) Then
                count += 1
                If p.GetValue(Nothing) Is Nothing Then missing.Add(p.Name)
            End If
        Next
        Assert.Equal(119, count)
        Assert.Empty(missing)
    End Sub

    ' Job 2: the resource set opens under its name and answers lookups by name.
    <Fact>
    Public Sub LookupByNameFindsImagesAndNothingElse()
        Dim manager = My.Resources.Resources.ResourceManager
        Assert.Equal("AltaRia.Resources", manager.BaseName)
        Assert.IsType(Of Bitmap)(manager.GetObject("Adsız2"))
        Assert.Null(manager.GetObject("no_such_image"))
    End Sub

    ' Job 3: a culture with no resources of its own falls back to the neutral images.
    <Fact>
    Public Sub CultureWithoutResourcesFallsBackToNeutralImages()
        Try
            My.Resources.Resources.Culture = New CultureInfo("tr-TR")
            Assert.NotNull(My.Resources.Resources.zreport)
        Finally
            My.Resources.Resources.Culture = Nothing
        End Try
    End Sub

End Class
