''' <summary>
''' Clicks the real buttons of the "Input Channels" frame on a shown form and reads the list.
''' </summary>
Public Class InputChannelTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so every test starts with a new form
    ''' and empty lists, and Dispose closes that form afterwards.
    ''' </summary>
    Private ReadOnly form As New FrmGUI_ControlTemplates()

    Public Sub New()
        ' PerformClick raises Click only on a button that can be selected, which needs the form to
        ' be shown, and DoEvents lets the pending window messages run first.
        form.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private ReadOnly Property List As ListBox
        Get
            ' The buttons used below are also index 0 of their arrays, so GetIndex in the handlers
            ' pairs them with this list.
            Return form._InputChannelListChannels_0
        End Get
    End Property

    Private Function Channels() As String()
        ' Items are read back as strings so the asserts can compare plain arrays.
        Return List.Items.Cast(Of Object).Select(Function(item) CStr(item)).ToArray()
    End Function

    <Fact>
    Public Sub AddAppendsTheChannelText()
        List.Items.Add("ai0")
        form._InputChannelTxtChannel_0.Text = "ai3"
        form._InputChannelCmdAdd_0.PerformClick()

        Assert.Equal({"ai0", "ai3"}, Channels())
    End Sub

    <Fact>
    Public Sub Add8AppendsTheEightChannelsAfterTheLastAndSelectsTheLast()
        List.Items.AddRange({"3", "15"})
        ' The selection is left on the first item, yet the result follows the last entry "15": 15
        ' plus 1 through 8 gives 16 through 23, and the last of the ten items, index 9, ends up
        ' selected.
        List.SelectedIndex = 0
        form._InputChannelCmdAdd8_0.PerformClick()

        Assert.Equal({"3", "15", "16", "17", "18", "19", "20", "21", "22", "23"}, Channels())
        Assert.Equal(9, List.SelectedIndex)
    End Sub

    <Fact>
    Public Sub Add8StartsAtZeroOnAnEmptyListAndAfterANonNumericEntry()
        form._InputChannelCmdAdd8_0.PerformClick()
        Assert.Equal({"0", "1", "2", "3", "4", "5", "6", "7"}, Channels())

        form._InputChannelCmdClear_0.PerformClick()
        List.Items.Add("ai")
        ' Val reads "ai" as 0, so the new channels are 1 through 8.
        form._InputChannelCmdAdd8_0.PerformClick()
        Assert.Equal({"ai", "1", "2", "3", "4", "5", "6", "7", "8"}, Channels())
    End Sub

    <Fact>
    Public Sub RemoveTakesTheSelectedChannelAndSelectsTheNext()
        List.Items.AddRange({"0", "1", "2"})
        List.SelectedIndex = 1
        form._InputChannelCmdRemove_0.PerformClick()

        Assert.Equal({"0", "2"}, Channels())
        Assert.Equal(1, List.SelectedIndex)
    End Sub

    <Fact>
    Public Sub RemoveDoesNothingWithoutASelectionAndSelectsTheNewLastAfterTheLast()
        List.Items.AddRange({"0", "1", "2"})
        ' Nothing is selected yet, so SelectedIndex is -1 and the handler returns without removing
        ' anything.
        form._InputChannelCmdRemove_0.PerformClick()
        Assert.Equal({"0", "1", "2"}, Channels())

        ' Removing index 2 leaves only two items, so the handler selects the new last one, index
        ' 1.
        List.SelectedIndex = 2
        form._InputChannelCmdRemove_0.PerformClick()
        Assert.Equal({"0", "1"}, Channels())
        Assert.Equal(1, List.SelectedIndex)
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheList()
        List.Items.AddRange({"0", "1"})
        form._InputChannelCmdClear_0.PerformClick()

        Assert.Empty(Channels())
    End Sub

End Class
