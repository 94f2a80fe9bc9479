''' <summary>
''' Checks that every Bitmap property of the resources class yields a Bitmap, using the same
''' reflection query as the main form. Under the default culture it also expects exactly 60 of them.
''' It then sets My.Resources.Culture to fr-FR and reads every property again, so each lookup goes
''' through that culture. The Finally block resets the shared culture to Nothing, so later tests
''' read the default resources even if an assertion fails.
''' </summary>
Public Class ButtonImagesTests

    Private Shared Function Images() As Object()
        Return GetType(My.Resources.Resources).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic) _
            .Where(Function(p) p.PropertyType Is GetType(Bitmap)).Select(Function(p) p.GetValue(Nothing, Nothing)).ToArray()
    End Function

    <Fact>
    Public Sub EveryButtonImageLoadsUnderAnyCulture()
        Dim neutral = Images()
        Assert.Equal(60, neutral.Length)
        Assert.All(neutral, Sub(image) Assert.IsType(Of Bitmap)(image))
        My.Resources.Culture = New CultureInfo("fr-FR")
        Try
            Assert.All(Images(), Sub(image) Assert.IsType(Of Bitmap)(image))
        Finally
            My.Resources.Culture = Nothing
        End Try
    End Sub
End Class
