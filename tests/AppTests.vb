''' <summary>
''' Drives the real startup path through the My application framework and checks that Form1 opens
''' and that settings are saved exactly once on shutdown. A second test reads every bitmap resource
''' under the default culture and under French, expecting fifteen 16×16 images each time.
''' </summary>
Public Class AppTests

    <Fact>
    Public Sub StartsForm1AndSavesSettingsOnceOnShutdown()
        Dim saves As Integer = 0
        AddHandler Global.My.Settings.SettingsSaving, Sub(sender, e) saves += 1
        Dim opened As Form = Nothing
        Dim closeIt As EventHandler = Sub(sender, e)
                                          ' Idle fires once the message loop runs, after the
                                          ' startup form is shown; the null guard closes only the
                                          ' first open form, once, so Run can return.
                                          If opened Is Nothing AndAlso Application.OpenForms.Count > 0 Then
                                              opened = Application.OpenForms(0)
                                              opened.Close()
                                          End If
                                      End Sub
        AddHandler Application.Idle, closeIt
        Try
            Global.My.MyProject.Application.Run(New String() {})
        Finally
            ' Detached in Finally so a failing Run leaves no handler on the shared Idle event for
            ' later tests.
            RemoveHandler Application.Idle, closeIt
        End Try
        Assert.IsType(Of Global.Form1)(opened)
        Assert.Equal(1, saves)
    End Sub

    <Fact>
    Public Sub EveryImageLoadsAlsoUnderACultureWithoutItsOwn()
        ' Nothing uses the current UI culture; fr-FR checks that lookups fall back to the neutral
        ' images.
        For Each culture In {Nothing, New CultureInfo("fr-FR")}
            Global.My.Resources.Culture = culture
            ' Reflection picks up every static non-public Bitmap property, so added images change
            ' the expected count.
            Dim images = GetType(Global.My.Resources.Resources).GetProperties(BindingFlags.NonPublic Or BindingFlags.Static).
                Where(Function(p) p.PropertyType Is GetType(Bitmap)).Select(Function(p) CType(p.GetValue(Nothing), Bitmap)).ToList()
            Assert.Equal(15, images.Count)
            Assert.All(images, Sub(image) Assert.Equal(New Size(16, 16), image.Size))
        Next
    End Sub
End Class
