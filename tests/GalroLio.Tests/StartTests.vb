' The windows of Windows Forms under Mono share one display: run the tests one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    <Fact>
    Public Sub FormOpensWithItsTemplateControlsDefaultsAndIcon()
        ' Using disposes the form at the end, so no window stays open for the tests that follow.
        Using form As New FrmGUI_ControlTemplates()
            form.Show()
            Application.DoEvents()

            Assert.True(form.Visible)
            Assert.Equal("GUI_Control Templates", form.Text)
            ' The pixel at (8, 8) of the icon has alpha 0, so the icon is transparent there.
            Assert.Equal(0, form.Icon.ToBitmap().GetPixel(8, 8).A)
            Assert.Equal("50", form.TxtWaveGenAmplitude.Text)
            Assert.Equal(50, CType(form.Controls.Find("TrkWaveGenAmplitude", True)(0), TrackBar).Value)
            Assert.Equal(50, form.ScrWaveGenAmplitude.Value)
            Assert.Equal("5000", form.TxtSampleRatePerChannel.Text)
            Assert.Same(form._InputChannelListChannels_0, form.InputChannelListChannels(0))
        End Using
    End Sub

    <Fact>
    Public Sub DefInstanceIsTheStartUpFormUntilItIsDisposed()
        ' The shared instance is cleared first so that the form built next becomes it; the second
        ' form built later does not replace it, and repeated reads return the same object.
        FrmGUI_ControlTemplates.DefInstance = Nothing
        Dim started As New FrmGUI_ControlTemplates()
        Using other As New FrmGUI_ControlTemplates()
            Assert.Same(started, FrmGUI_ControlTemplates.DefInstance)
            Assert.Same(started, FrmGUI_ControlTemplates.DefInstance)
        End Using

        ' Once the first form is disposed, the getter builds a new one, and later reads keep
        ' returning that new form.
        started.Dispose()
        Dim renewed As FrmGUI_ControlTemplates = FrmGUI_ControlTemplates.DefInstance
        Assert.NotSame(started, renewed)
        Assert.False(renewed.IsDisposed)
        Assert.Same(renewed, FrmGUI_ControlTemplates.DefInstance)
        renewed.Dispose()
    End Sub

End Class
