''' <summary>
''' Uses reflection to check that each resource accessor yields a usable object: stream-typed
''' accessors must return a non-empty stream, and all others a Bitmap.
''' </summary>
Public Class ResourcesTests

    <Fact>
    Public Sub EveryAccessorReturnsItsObject()
        ' Excluding ResourceManager and Culture leaves only the per-resource Shared accessors.
        Dim accessors = GetType(Global.My.Resources.Resources).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic).
            Where(Function(p) p.Name <> "ResourceManager" AndAlso p.Name <> "Culture").ToList()
        ' This count fails whenever an accessor is added or removed.
        Assert.Equal(12, accessors.Count)
        For Each accessor In accessors
            Dim value = accessor.GetValue(Nothing)
            If accessor.PropertyType Is GetType(System.IO.UnmanagedMemoryStream) Then
                Assert.True(Assert.IsAssignableFrom(Of System.IO.Stream)(value).Length > 0, accessor.Name)
            Else
                Assert.IsType(Of System.Drawing.Bitmap)(value)
            End If
        Next
    End Sub
End Class
