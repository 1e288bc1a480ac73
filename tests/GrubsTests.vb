' One class, so that the tests that change Grubs' shared state never run side by side.
Public Class GrubsTests
    <Fact>
    Public Sub EachTypedPropertyReturnsItsGrubsPicture()
        ' Walks numbers 1 to 196 by name through reflection; the properties are non-public shared,
        ' hence NonPublic Or Static and a Nothing target.
        For number = 1 To 196
            Dim picture = GetType(Grubs).GetProperty("grub_" & number, BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
            Assert.True(TypeOf picture Is Bitmap, "grub_" & number)
        Next
        Assert.Equal(32, Grubs.grub_196.Width)
    End Sub

    <Fact>
    Public Sub ResourceManagerIsCachedAndFindsGrubsByName()
        ' Two reads giving the same instance show the manager is created once and kept.
        Assert.Same(Grubs.ResourceManager, Grubs.ResourceManager)
        Assert.IsType(Of Bitmap)(Grubs.ResourceManager.GetObject("grub_42"))
        ' One past the last number has no resource, so GetObject gives Nothing rather than
        ' throwing.
        Assert.Null(Grubs.ResourceManager.GetObject("grub_197"))
    End Sub

    ' Stands between Grubs and its resources to see which culture each lookup asks for.
    Private Class CultureRecorder
        Inherits ResourceManager
        Public Asked As New List(Of CultureInfo)

        Public Sub New(inner As ResourceManager)
            ' Built afresh on the same base name and assembly, so each lookup passes through the
            ' override below.
            MyBase.New(inner.BaseName, GetType(Grubs).Assembly)
        End Sub

        Public Overrides Function GetObject(name As String, culture As CultureInfo) As Object
            Asked.Add(culture)
            Return MyBase.GetObject(name, culture)
        End Function
    End Class

    <Fact>
    Public Sub CultureIsUsedForLookupsAndFallsBackToNeutralPictures()
        ' Swapping this field makes ResourceManager return the recorder; Finally puts the original
        ' back for other tests.
        Dim field = GetType(Grubs).GetField("resourceMan", BindingFlags.NonPublic Or BindingFlags.Static)
        Dim original = Grubs.ResourceManager
        Dim recorder As New CultureRecorder(original)
        field.SetValue(Nothing, recorder)
        Try
            Dim french As New CultureInfo("fr-FR")
            Grubs.Culture = french
            Assert.IsType(Of Bitmap)(Grubs.grub_7)
            Grubs.Culture = Nothing
            Assert.IsType(Of Bitmap)(Grubs.grub_7)
            ' French is asked first, then Nothing, which leaves the manager to use the current UI
            ' culture.
            Assert.Equal(New CultureInfo() {french, Nothing}, recorder.Asked)
        Finally
            Grubs.Culture = Nothing
            field.SetValue(Nothing, original)
        End Try
    End Sub
End Class
