''' <summary>
''' Uses reflection to find every non-public static Bitmap or Icon property on the generated
''' resource class, expects exactly 45 of them, and checks that each one returns an object of its
''' declared type.
''' </summary>
Public Class ResourcesTests

    <Fact>
    Public Sub EveryImageResourceLoadsAsItsType()
        Dim vResources As Type = GetType(monCRMessenger.myNotifyWindows).Assembly.GetType("monCRMessenger.My.Resources.Resources")
        Dim vImages = vResources.GetProperties(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).Where(Function(p) p.PropertyType Is GetType(Bitmap) OrElse p.PropertyType Is GetType(Icon)).ToList()
        Assert.Equal(45, vImages.Count)
        For Each vImage As Reflection.PropertyInfo In vImages
            Assert.IsType(vImage.PropertyType, vImage.GetValue(Nothing))
        Next
    End Sub
End Class
