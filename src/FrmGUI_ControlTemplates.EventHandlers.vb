' Event handlers for a form that edits channel lists and wave-generator settings, reached through
' a shared instance that is created on first use. Each input-channel button belongs to a control
' array and uses its index to pick the matching channel list and text box. Wave-generator text
' boxes commit their parsed text to form fields only when Enter is pressed. Amplitude and offset
' are mirrored across a text box, a scroll bar and a track bar. The track bar follows the text
' through TextChanged, and the text follows both bars through their Scroll handlers.
Option Strict Off
Option Explicit On

Partial Public Class FrmGUI_ControlTemplates
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Returns the shared form and builds a new one when none exists or the last one was disposed.
	''' The initializing flag is raised only while the constructor runs. A value assigned through
	''' the setter is returned until it is disposed.
	''' </summary>
	Public Shared Property DefInstance() As FrmGUI_ControlTemplates
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New FrmGUI_ControlTemplates()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set
			m_vb6FormDefInstance = Value
		End Set
	End Property

    Private Sub InputChannelCmdAdd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles InputChannelCmdAdd.Click
        ' GetIndex gives the sender's position in its control array, so a button only affects the
        ' list and text box at that same position. The text is added as typed, so empty or
        ' duplicate entries are accepted.
        Dim Index As Short = InputChannelCmdAdd.GetIndex(eventSender)

		'Add the text in the channel text to the list
        InputChannelListChannels.Item(Index).Items.Add(InputChannelTxtChannel(Index).Text)

	End Sub

    ''' <summary>
    ''' Appends eight consecutive channel numbers after the last entry in the list. For example, a
    ''' last entry of "15" adds 16 through 23, and an empty list adds 0 through 7.
    ''' </summary>
    Private Sub InputChannelCmdAdd8_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles InputChannelCmdAdd8.Click
        Dim x, MaxChannel As Short
        Dim Index As Short = InputChannelCmdAdd8.GetIndex(eventSender)

        ' With no entries, -1 makes the first added number 0.
        If InputChannelListChannels.Item(Index).Items.Count <= 0 Then
            MaxChannel = -1
        Else
            'Set the selected item to be at the end of the list
            InputChannelListChannels.Item(Index).SelectedIndex = InputChannelListChannels.Item(Index).Items.Count - 1
            ' Selecting the last item first makes Text return that item. Val returns 0 for
            ' non-numeric text, which then gives channels 1 to 8.
            MaxChannel = Val(InputChannelListChannels.Item(Index).Text)
        End If

        For x = 1 To 8

            'Add the text in the channel text to the list
            InputChannelListChannels.Item(Index).Items.Add(CStr(x + MaxChannel))

        Next

        'Set the selected item to be at the end of the list
        InputChannelListChannels.Item(Index).SelectedIndex = InputChannelListChannels.Item(Index).Items.Count - 1

    End Sub

    Private Sub InputChannelCmdClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles InputChannelCmdClear.Click
        Dim Index As Short = InputChannelCmdClear.GetIndex(eventSender)

        'Clear out the list of channels
        InputChannelListChannels.Item(Index).Items.Clear()

    End Sub

    ''' <summary>
    ''' Removes the selected entry and keeps a selection so repeated clicks can delete entries in
    ''' turn.
    ''' </summary>
    Private Sub InputChannelCmdRemove_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles InputChannelCmdRemove.Click
        Dim Index As Short = InputChannelCmdRemove.GetIndex(eventSender)

        Dim SelectedIndex As Short

        'Do nothing if no items are selected
        If InputChannelListChannels.Item(Index).SelectedIndex < 0 Then Exit Sub

        'Do nothing if the selected item is not in the list
        If InputChannelListChannels.Item(Index).SelectedIndex > InputChannelListChannels.Item(Index).Items.Count Then Exit Sub

        ' The position is saved before removal because RemoveAt changes the selection.
        SelectedIndex = InputChannelListChannels.Item(Index).SelectedIndex

        'Remove an channel from the list of selected channels
        InputChannelListChannels.Item(Index).Items.RemoveAt(SelectedIndex)

        'Set the selected item to be the one after the one we removed
        If SelectedIndex < InputChannelListChannels.Item(Index).Items.Count Then
            ' The same position now holds the entry that followed the removed one. On the other
            ' branch, an emptied list gets -1, which leaves nothing selected.
            InputChannelListChannels.Item(Index).SelectedIndex = SelectedIndex
        Else
            'Unless there are no more items left
            InputChannelListChannels.Item(Index).SelectedIndex = InputChannelListChannels.Item(Index).Items.Count - 1
        End If

    End Sub

    'Generic function to update scrollbar and textbox together
    Private Sub ScrWaveGenAmplitude_Scroll_Renamed(ByVal newScrollValue As Integer)
        ' Option Strict Off lets the Integer be converted implicitly to text. The new text raises
        ' TextChanged, which moves the amplitude track bar as well.
        TxtWaveGenAmplitude.Text = newScrollValue
    End Sub
    Private Sub ScrWaveGenOffset_Scroll_Renamed(ByVal newScrollValue As Integer)
        ' As with amplitude, the new text drives the offset track bar through TextChanged.
        TxtWaveGenOffset.Text = newScrollValue
    End Sub
    Private Sub ScrWaveGenAmplitude_Change(ByVal newScrollValue As Integer)
        ' Same effect as the Scroll variant. The two differ only in which scroll event type calls
        ' them.
        TxtWaveGenAmplitude.Text = newScrollValue
    End Sub
    Private Sub ScrWaveGenOffset_Change(ByVal newScrollValue As Integer)
        TxtWaveGenOffset.Text = newScrollValue
    End Sub

    Private Sub TxtWaveGenAmplitude_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TxtWaveGenAmplitude.KeyPress
        ' Asc turns the typed character into its code, and 13 is Enter.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            ' Only Enter pushes the text to the scroll bar; a value outside its Minimum to Maximum
            ' range is held at the nearer end. Setting Value in code does not raise Scroll, so the
            ' text is not rewritten.
            ScrWaveGenAmplitude.Value = Math.Min(Math.Max(Val(TxtWaveGenAmplitude.Text), ScrWaveGenAmplitude.Minimum), ScrWaveGenAmplitude.Maximum)
            Beep()
            KeyAscii = 0
        End If

        If KeyAscii = 0 Then
            ' Marking the Enter key handled keeps the text box from processing it, so only the
            ' explicit Beep is heard.
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub TxtWaveGenOffset_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TxtWaveGenOffset.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            ' Applies the same clamping as the amplitude box, so the offset scroll bar never gets
            ' a value outside its range.
            ScrWaveGenOffset.Value = Math.Min(Math.Max(Val(TxtWaveGenOffset.Text), ScrWaveGenOffset.Minimum), ScrWaveGenOffset.Maximum)
            Beep()
            KeyAscii = 0
        End If

        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub TxtWaveGenUpdateRate_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TxtWaveGenUpdateRate.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            ' Typing alone does not change this field; only Enter commits it. Non-numeric text
            ' commits 0, and the assignment converts Val's Double to the field's type.
            lngWaveGenUpdateRate = Val(TxtWaveGenUpdateRate.Text)
            Beep()
            KeyAscii = 0
        End If

        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub TxtWaveGenPointsperBuffer_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TxtWaveGenPointsperBuffer.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            ' Committed only on Enter, and empty or non-numeric text gives 0.
            lngWaveGenPointsperBuffer = Val(TxtWaveGenPointsperBuffer.Text)
            Beep()
            KeyAscii = 0
        End If

        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub TxtWaveGenCycles_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TxtWaveGenCycle.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

		If KeyAscii = 13 Then
			' The handler reads TxtWaveGenCycle, which is the control it is attached to.
			lngWaveGenCycles = Val(TxtWaveGenCycle.Text)
			Beep()
			KeyAscii = 0
		End If

        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
	End Sub

    Private Sub TxtWaveGenPhase_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TxtWaveGenPhase.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            ' Val stops at the first character it cannot parse, so "45deg" commits 45.
            dblWaveGenPhase = Val(TxtWaveGenPhase.Text)
            Beep()
            KeyAscii = 0
        End If

        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub TxtWaveGenDutyCycle_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TxtWaveGenDutyCycle.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            ' Committed only on Enter, with the same Val parsing as the other boxes.
            dblWaveGenDutyCycle = Val(TxtWaveGenDutyCycle.Text)
            Beep()
            KeyAscii = 0
        End If

        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub TxtWaveGenFillFactor_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TxtWaveGenFillFactor.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            ' Committed only on Enter, with the same Val parsing as the other boxes.
            lngWaveGenFillFactor = Val(TxtWaveGenFillFactor.Text)
            Beep()
            KeyAscii = 0
        End If

        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub CboWaveGenWaveform_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CboWaveGenWaveform.SelectedIndexChanged
        ' Stores the list position of the chosen waveform, which is -1 when nothing is selected.
        lngWaveGenWaveform = CboWaveGenWaveform.SelectedIndex
    End Sub

    Private Sub ScrWaveGenAmplitude_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles ScrWaveGenAmplitude.Scroll

        ' ThumbTrack updates the text live while the thumb is dragged, and EndScroll updates it
        ' once movement stops. Other scroll types are not handled here, so a click on the arrows
        ' shows its value at the EndScroll that follows it.
        Select Case eventArgs.Type
            Case System.Windows.Forms.ScrollEventType.ThumbTrack
                Call ScrWaveGenAmplitude_Scroll_Renamed(eventArgs.NewValue)
            Case System.Windows.Forms.ScrollEventType.EndScroll
                Call ScrWaveGenAmplitude_Change(eventArgs.NewValue)
        End Select

    End Sub

    Private Sub ScrWaveGenOffset_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles ScrWaveGenOffset.Scroll

        ' Same split as the amplitude scroll bar: live text during drag, final text at EndScroll.
        Select Case eventArgs.Type
            Case System.Windows.Forms.ScrollEventType.ThumbTrack
                Call ScrWaveGenOffset_Scroll_Renamed(eventArgs.NewValue)
            Case System.Windows.Forms.ScrollEventType.EndScroll
                Call ScrWaveGenOffset_Change(eventArgs.NewValue)
        End Select


    End Sub

    ''' <summary>
    ''' Every keystroke moves the track bar. Val returns 0 for empty or non-numeric text, and the
    ''' Double is rounded to an Integer, so "12.5" becomes 12. A value outside the track bar's
    ''' Minimum to Maximum range moves it to the nearer end.
    ''' </summary>
    Private Sub TxtWaveGenAmplitude_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtWaveGenAmplitude.TextChanged
        ' The field keeps the parsed value before clamping, so it can lie outside the track bar's
        ' range while the bar is held at its limit.
        fgAmplitudePercent = Val(TxtWaveGenAmplitude.Text)
        TrkWaveGenAmplitude.Value = Math.Min(Math.Max(fgAmplitudePercent, TrkWaveGenAmplitude.Minimum), TrkWaveGenAmplitude.Maximum)

    End Sub


    ''' <summary>
    ''' Mirrors the amplitude handler. fgOffsetPercent holds the unclamped parsed value, while the
    ''' track bar receives the clamped one.
    ''' </summary>
    Private Sub TxtWaveGenOffset_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtWaveGenOffset.TextChanged

        fgOffsetPercent = Val(TxtWaveGenOffset.Text)
        TrkWaveGenOffset.Value = Math.Min(Math.Max(fgOffsetPercent, TrkWaveGenOffset.Minimum), TrkWaveGenOffset.Maximum)

    End Sub
    Private Sub TrkWaveGenAmplitude_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrkWaveGenAmplitude.Scroll

        ' Scroll is raised only when the user moves the bar. Writing Text then fires TextChanged,
        ' which sets the same Value back, and that assignment does not raise Scroll again, so the
        ' update does not loop.
        fgAmplitudePercent = TrkWaveGenAmplitude.Value
        TxtWaveGenAmplitude.Text = fgAmplitudePercent

    End Sub
    Private Sub TrkWaveGenOffset_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrkWaveGenOffset.Scroll

        ' Same round trip as amplitude: the text is rewritten, and TextChanged sets the unchanged
        ' Value back on the offset track bar.
        fgOffsetPercent = TrkWaveGenOffset.Value
        TxtWaveGenOffset.Text = fgOffsetPercent

    End Sub
End Class
