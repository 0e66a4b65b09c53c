''' <summary>
''' Tests call protected startup and shutdown members of My.Application through CallOn, then check
''' the created main form, setting defaults, saving on shutdown and the embedded resources.
''' My.Settings is shared, so the saving test resets it in Finally.
''' </summary>
Friend Module ApplicationReflection
    ' OnCreateMainForm, OnShutdown and MainForm are protected members of WindowsFormsApplicationBase.
    Function CallOn(name As String) As Object
        ' NonPublic is required because the members are protected; otherwise GetMethod returns
        ' Nothing.
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        GetType(WindowsFormsApplicationBase).GetMethod(name, flags).Invoke(My.Application, Nothing)
        ' MainForm is read after any call, returning whatever form exists then.
        Return GetType(WindowsFormsApplicationBase).GetProperty("MainForm", flags).GetValue(My.Application)
    End Function
End Module

Public Class StartTests
    <Fact>
    Public Sub MainFormShowsMySettings()
        Using form = DirectCast(CallOn("OnCreateMainForm"), SettingsForm)
            form.Show()
            Assert.Equal("Settings", form.Text)
            Assert.Same(My.Settings, form.SettingsGrid.SelectedObject)
        End Using
    End Sub
End Class

Public Class SettingsTests
    <Fact>
    Public Sub FirstRunReadsDeclaredDefaults()
        ' Reset first so defaults hold whatever earlier tests stored.
        My.Settings.Reset()
        Assert.True(My.Settings.RadB1)
        Assert.False(My.Settings.Rad2)
        Assert.Equal(128, My.Settings.TraB1)
        Assert.Equal(100, My.Settings.TraB5)
        Assert.Equal("", My.Settings.licens)
    End Sub

    <Fact>
    Public Sub ShutdownSavesChangedSettings()
        Try
            My.Settings.TraB2 = 42
            My.Settings.Tex2 = "saved"
            CallOn("OnShutdown")
            ' A fresh instance reads the persisted values, not the changed in-memory ones.
            Dim readBack As New My.MySettings()
            Assert.Equal(42, readBack.TraB2)
            Assert.Equal("saved", readBack.Tex2)
        Finally
            My.Settings.Reset()
        End Try
    End Sub
End Class

Public Class ResourcesTests
    <Fact>
    Public Sub ResourceManagerFindsEmbeddedSet()
        ' tryParents False limits the lookup to the invariant set itself.
        Assert.NotNull(My.Resources.ResourceManager.GetResourceSet(CultureInfo.InvariantCulture, True, False))
    End Sub
End Class
