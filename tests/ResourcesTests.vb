''' <summary>
''' Reflects over the generated resources class for its non-public static Bitmap properties and
''' checks that each one yields a Bitmap, both under the default culture and with fr-FR set.
''' </summary>
Public Class ResourcesTests

    Private Shared Function BitmapProperties() As PropertyInfo()
        Return GetType(My.Resources.Resources).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic).Where(Function(p) p.PropertyType Is GetType(Bitmap)).ToArray()
    End Function

    <Fact>
    Public Sub EveryBitmapIsEmbedded()
        Dim properties = BitmapProperties()
        ' Pins the count, so adding or removing an image resource fails here until the number is
        ' updated.
        Assert.Equal(109, properties.Length)
        For Each p In properties
            Assert.True(TypeOf p.GetValue(Nothing) Is Bitmap, p.Name)
        Next
    End Sub

    <Fact>
    Public Sub CultureWithoutResourcesFallsBackToNeutral()
        My.Resources.Culture = CultureInfo.GetCultureInfo("fr-FR")
        Try
            For Each p In BitmapProperties()
                Assert.True(TypeOf p.GetValue(Nothing) Is Bitmap, p.Name)
            Next
        Finally
            ' Reset in Finally so that later tests don't run under fr-FR even when an assertion
            ' fails.
            My.Resources.Culture = Nothing
        End Try
    End Sub
End Class
