''' <summary>The rules the jobs rest on: card codes, the write for each channel count, painting.</summary>
Public Class Form1Rules
    Inherits FormTest

    ''' <summary>
    ''' Each row gives a module number followed by the output and input counts the form must report.
    ''' 8099 is expected to give none on either side.
    ''' </summary>
    <Theory>
    <InlineData("8041", 32, 0)>
    <InlineData("8060", 6, 0)>
    <InlineData("8064", 8, 0)>
    <InlineData("8042", 16, 16)>
    <InlineData("8063", 4, 4)>
    <InlineData("8040", 0, 32)>
    <InlineData("8058", 0, 8)>
    <InlineData("8099", 0, 0)>
    Public Sub CardCodesGiveChannelCountsOnEachSide(ByVal cardModule As String, ByVal outputs As Integer, ByVal inputs As Integer)
        Start("1 " & cardModule)
        Assert.Equal(outputs, form.DO_number)
        Assert.Equal(inputs, form.DI_number)
    End Sub

    <Theory>
    <InlineData("8063", "slot 1 DO 0x9", 0, 3)>
    <InlineData("8060", "slot 1 DO 0x21", 0, 5)>
    <InlineData("8064", "slot 1 DO 0x81", 0, 7)>
    <InlineData("8041", "slot 1 DO 0x80000001", 0, 31)>
    Public Sub EachCountWritesThroughItsOwnCall(ByVal cardModule As String, ByVal expected As String, ByVal ParamArray ticked As Integer())
        Start("1 " & cardModule)
        Tick(ticked)
        form.BtnDO.PerformClick()
        Assert.Equal({expected}, Written)
    End Sub

    <Fact>
    Public Sub EightChannelWritesLeaveTheHiddenBoxesOut()
        ' DO 8 stays ticked after the switch to the 8-channel 8064 card. Its write is still
        ' expected to be 0x1, and a repeated click must give the same value.
        Start("1 8057", "2 8064")
        Tick(8)
        form.BtnDO.PerformClick()
        form.ComboBoxDOSlot.SelectedIndex = 1
        Tick(0)
        form.BtnDO.PerformClick()
        form.BtnDO.PerformClick()
        Assert.Equal({"slot 1 DO 0x100", "slot 2 DO 0x1", "slot 2 DO 0x1"}, Written)
    End Sub

    <Fact>
    Public Sub PaintingStopsAtTheCardsCount()
        ' FF sets bits 0 to 7, but 8063 has 4 inputs. Panels 4 to 7 are therefore expected to keep
        ' WindowText rather than turn black.
        Start("1 8063 FF")
        form.TabControl1.SelectedTab = form.TabPageDI
        form.BtnManualDI.PerformClick()
        Assert.Equal(Color.Red, form.PanelDI3.BackColor)
        Assert.Equal(SystemColors.WindowText, form.PanelDI4.BackColor)
        Assert.Equal(SystemColors.WindowText, form.PanelDI7.BackColor)
    End Sub

    ''' <summary>Ticks the output boxes labelled "DO n" for the given n, shown or not.</summary>
    Private Sub Tick(ByVal ParamArray bits As Integer())
        ' This covers every panel on the output tab and ignores Visible, so boxes that are hidden
        ' get ticked too.
        For Each panel As Control In form.TabPageDO.Controls
            For Each box As CheckBox In panel.Controls.OfType(Of CheckBox)()
                ' This takes every check box there to be labelled "DO n", and Substring(3) keeps
                ' the n.
                If bits.Contains(CInt(box.Text.Substring(3))) Then box.Checked = True
            Next
        Next
    End Sub
End Class
