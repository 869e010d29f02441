Imports System.Reflection

''' <summary>
''' Raises the events of the "Waveform Generation Parameters" controls through the controls
''' themselves and reads what the form's handlers set.
''' </summary>
Public Class WaveformTests
    Implements IDisposable

    ''' <summary>
    ''' Enter is sent as the carriage return, code 13, which is the only key the handlers act on.
    ''' </summary>
    Private Const Enter As Char = ChrW(13)
    ''' <summary>
    ''' The form is never shown here; the tests call the controls' protected On methods, which run
    ''' the form's handlers without a window.
    ''' </summary>
    Private ReadOnly form As New FrmGUI_ControlTemplates()

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Reads a private instance field through reflection. GetField returns Nothing for an unknown
    ''' name, so a misspelt name fails with a NullReferenceException. The value comes back boxed, so
    ''' the expected value must have the field's own type, such as 70.0 for a Double.
    ''' </summary>
    Private Function Field(ByVal name As String) As Object
        Return GetType(FrmGUI_ControlTemplates).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)
    End Function

    Private Function Track(ByVal name As String) As TrackBar
        ' Find with True also searches nested containers, and index 0 is the first match.
        Return CType(form.Controls.Find(name, True)(0), TrackBar)
    End Function

    Private Shared Sub Raise(ByVal control As Control, ByVal method As String, ByVal e As EventArgs)
        ' Calling an On method such as OnKeyPress raises the control's event, so the form's
        ' handlers run just as they would for user input.
        control.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {e})
    End Sub

    ''' <summary>Types one key into the text box; returns whether the form swallowed it.</summary>
    Private Shared Function Press(ByVal box As TextBox, ByVal key As Char) As Boolean
        Dim e As New KeyPressEventArgs(key)
        Raise(box, "OnKeyPress", e)
        ' The handler sets Handled on this same args object, so reading it after the call shows
        ' whether the key was swallowed.
        Return e.Handled
    End Function

    Private Shared Sub Drag(ByVal bar As TrackBar, ByVal value As Integer)
        ' Setting Value raises no Scroll event, so OnScroll is called afterwards in place of the
        ' user's drag.
        bar.Value = value
        Raise(bar, "OnScroll", EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub AmplitudeTextTrackBarAndScrollBarStayInStep()
        ' Setting Text raises TextChanged, which stores the percent and moves the track bar.
        form.TxtWaveGenAmplitude.Text = "70"
        Assert.Equal(70, Track("TrkWaveGenAmplitude").Value)
        Assert.Equal(70.0, Field("fgAmplitudePercent"))

        Drag(Track("TrkWaveGenAmplitude"), 30)
        Assert.Equal("30", form.TxtWaveGenAmplitude.Text)
        Assert.Equal(30.0, Field("fgAmplitudePercent"))

        ' Enter pushes the current text, 30, to the scroll bar and is reported as handled.
        Assert.True(Press(form.TxtWaveGenAmplitude, Enter))
        Assert.Equal(30, form.ScrWaveGenAmplitude.Value)

        ' 150 is above the maximum of 100, so the track bar and then the scroll bar are both held
        ' at 100.
        form.TxtWaveGenAmplitude.Text = "150"
        Assert.Equal(100, Track("TrkWaveGenAmplitude").Value)
        Assert.True(Press(form.TxtWaveGenAmplitude, Enter))
        Assert.Equal(100, form.ScrWaveGenAmplitude.Value)
    End Sub

    <Fact>
    Public Sub OffsetTextTrackBarAndScrollBarStayInStep()
        form.TxtWaveGenOffset.Text = "-40"
        Assert.Equal(-40, Track("TrkWaveGenOffset").Value)
        Assert.Equal(-40.0, Field("fgOffsetPercent"))

        Drag(Track("TrkWaveGenOffset"), 60)
        Assert.Equal("60", form.TxtWaveGenOffset.Text)
        Assert.Equal(60.0, Field("fgOffsetPercent"))

        Assert.True(Press(form.TxtWaveGenOffset, Enter))
        Assert.Equal(60, form.ScrWaveGenOffset.Value)

        ' -150 is below the minimum of -100, so both bars are held at -100.
        form.TxtWaveGenOffset.Text = "-150"
        Assert.Equal(-100, Track("TrkWaveGenOffset").Value)
        Assert.True(Press(form.TxtWaveGenOffset, Enter))
        Assert.Equal(-100, form.ScrWaveGenOffset.Value)
    End Sub

    <Fact>
    Public Sub ScrollBarsWriteTheTextOnThumbTrackAndEndScrollOnly()
        For Each pair In {Tuple.Create(form.ScrWaveGenAmplitude, form.TxtWaveGenAmplitude),
                          Tuple.Create(form.ScrWaveGenOffset, form.TxtWaveGenOffset)}
            ' ThumbTrack and EndScroll write NewValue into the text, while SmallIncrement is
            ' ignored and leaves "25".
            Raise(pair.Item1, "OnScroll", New ScrollEventArgs(ScrollEventType.ThumbTrack, 20))
            Assert.Equal("20", pair.Item2.Text)
            Raise(pair.Item1, "OnScroll", New ScrollEventArgs(ScrollEventType.EndScroll, 25))
            Assert.Equal("25", pair.Item2.Text)
            Raise(pair.Item1, "OnScroll", New ScrollEventArgs(ScrollEventType.SmallIncrement, 26))
            Assert.Equal("25", pair.Item2.Text)
        Next
        ' Each text change reached its track bar through TextChanged, so both track bars end at
        ' the last value written, 25.
        Assert.Equal(25, Track("TrkWaveGenAmplitude").Value)
        Assert.Equal(25, Track("TrkWaveGenOffset").Value)
    End Sub

    <Fact>
    Public Sub EnterStoresEachParameterAndIsSwallowed()
        ' Each case gives the text box, the field name, the typed text and the expected stored
        ' value; "25 %" shows that Val reads only the leading number.
        Dim cases = {Tuple.Create(form.TxtWaveGenUpdateRate, "lngWaveGenUpdateRate", "2500", CObj(2500)),
                     Tuple.Create(form.TxtWaveGenPointsperBuffer, "lngWaveGenPointsperBuffer", "64", CObj(64)),
                     Tuple.Create(form.TxtWaveGenCycle, "lngWaveGenCycles", "3", CObj(3)),
                     Tuple.Create(form.TxtWaveGenPhase, "dblWaveGenPhase", "12.5", CObj(12.5)),
                     Tuple.Create(form.TxtWaveGenDutyCycle, "dblWaveGenDutyCycle", "25 %", CObj(25.0)),
                     Tuple.Create(form.TxtWaveGenFillFactor, "lngWaveGenFillFactor", "4", CObj(4))}
        For Each c In cases
            c.Item1.Text = c.Item3
            ' The field name is passed as the message, so a failing assert names its case.
            Assert.True(Press(c.Item1, Enter), c.Item2)
            Assert.Equal(c.Item4, Field(c.Item2))
        Next
    End Sub

    <Fact>
    Public Sub OtherKeysStoreNothingAndPassOn()
        Dim boxes = {form.TxtWaveGenUpdateRate, form.TxtWaveGenPointsperBuffer, form.TxtWaveGenCycle,
                     form.TxtWaveGenPhase, form.TxtWaveGenDutyCycle, form.TxtWaveGenFillFactor,
                     form.TxtWaveGenAmplitude, form.TxtWaveGenOffset}
        For Each box In boxes
            ' The text is set but the key pressed is not Enter, so no field is stored and neither
            ' scroll bar moves. The fields keep their default 0 and the scroll bars their starting
            ' values of 50 and 0.
            box.Text = "9"
            Assert.False(Press(box, "5"c), box.Name)
        Next
        For Each name In {"lngWaveGenUpdateRate", "lngWaveGenPointsperBuffer", "lngWaveGenCycles", "lngWaveGenFillFactor"}
            Assert.Equal(0, Field(name))
        Next
        Assert.Equal(0.0, Field("dblWaveGenPhase"))
        Assert.Equal(0.0, Field("dblWaveGenDutyCycle"))
        Assert.Equal(50, form.ScrWaveGenAmplitude.Value)
        Assert.Equal(0, form.ScrWaveGenOffset.Value)
    End Sub

    <Fact>
    Public Sub ChoosingAWaveformStoresItsPosition()
        ' Setting SelectedIndex in code raises SelectedIndexChanged, whose handler stores the
        ' position, 3.
        form.CboWaveGenWaveform.SelectedIndex = 3
        Assert.Equal(3, Field("lngWaveGenWaveform"))
    End Sub

End Class
