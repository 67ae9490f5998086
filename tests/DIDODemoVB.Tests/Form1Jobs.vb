''' <summary>One test per job of the window, each through Form1 as the program joins it.</summary>
Public Class Form1Jobs
    Inherits FormTest

    <Fact>
    Public Sub StartSelectsTheFirstOutputAndInputCards()
        ' Each line is "<slot> <module number>". Slot 1 holds 8058, which Form1Rules expects to
        ' have no outputs, so the output combo is expected to land on slot 3 while the input combo
        ' stays on slot 1.
        Start("1 8058", "3 8057", "5 8040")
        Assert.Equal("3", form.ComboBoxDOSlot.Text)
        Assert.Equal("I-8057", form.TextBoxDO.Text)
        Assert.Equal("1", form.ComboBoxDISlot.Text)
        Assert.Equal("I-8058", form.TextBoxDI.Text)
    End Sub

    <Fact>
    Public Sub StartOnAnEmptyBackplaneFindsNoCards()
        Start()
        Assert.Equal("1", form.ComboBoxDOSlot.Text)
        Assert.Equal("Not Found DO Card", form.TextBoxDO.Text)
        Assert.Equal("1", form.ComboBoxDISlot.Text)
        Assert.Equal("Not Found DI Card", form.TextBoxDI.Text)
    End Sub

    <Fact>
    Public Sub PickingTheOutputSlotShowsItsCard()
        Start("1 8041", "2 8063", "3 8058")
        ' Index 1 is taken to be slot 2, which holds 8063. Form1Rules gives that card 4 outputs,
        ' and here only Panel1 is expected to show.
        form.ComboBoxDOSlot.SelectedIndex = 1
        Assert.Equal("I-8063", form.TextBoxDO.Text)
        Assert.True(form.Panel1.Visible)
        Assert.False(form.Panel2.Visible)
        Assert.True(form.BtnDO.Enabled)
        ' Slot 3 holds 8058, which has no outputs, so the output side must report no card and
        ' disable the write button.
        form.ComboBoxDOSlot.SelectedIndex = 2
        Assert.Equal("Not Found DO Card", form.TextBoxDO.Text)
        Assert.False(form.Panel1.Visible)
        Assert.False(form.BtnDO.Enabled)
    End Sub

    <Fact>
    Public Sub DigitalOutputWritesTheTickedBits()
        Start("2 8057")
        form.CheckBoxDO0.Checked = True
        form.CheckBoxDO15.Checked = True
        form.BtnDO.PerformClick()
        Assert.Equal({"slot 2 DO 0x8001"}, Written)
    End Sub

    <Fact>
    Public Sub PickingTheInputSlotShowsItsCard()
        Start("1 8040", "2 8063", "3 8041")
        form.TabControl1.SelectedTab = form.TabPageDI
        ' Slot 3 holds 8041, which has only outputs, so at index 2 the input side must report no
        ' card and disable both scan buttons.
        form.ComboBoxDISlot.SelectedIndex = 1
        Assert.Equal("I-8063", form.TextBoxDI.Text)
        Assert.True(form.Panel4.Visible)
        Assert.False(form.Panel5.Visible)
        form.ComboBoxDISlot.SelectedIndex = 2
        Assert.Equal("Not Found DI Card", form.TextBoxDI.Text)
        Assert.False(form.Panel4.Visible)
        Assert.False(form.BtnAutoDI.Enabled)
        Assert.False(form.BtnManualDI.Enabled)
    End Sub

    <Fact>
    Public Sub ManualScanPaintsTheInputBits()
        ' The third field is parsed as hex, so 8001 sets bits 0 and 15. Set bits are expected red
        ' and clear bits black.
        Start("1 8051 8001")
        form.TabControl1.SelectedTab = form.TabPageDI
        form.BtnManualDI.PerformClick()
        Assert.Equal(Color.Red, form.PanelDI0.BackColor)
        Assert.Equal(Color.Black, form.PanelDI1.BackColor)
        Assert.Equal(Color.Red, form.PanelDI15.BackColor)
    End Sub

    <Fact>
    Public Sub AutoScanPollsUntilClickedAgain()
        Start("1 8040 1")
        form.TabControl1.SelectedTab = form.TabPageDI
        form.BtnAutoDI.PerformClick()
        Assert.Equal("Auto Scan DI Disable", form.BtnAutoDI.Text)
        Assert.False(form.BtnManualDI.Enabled)
        Assert.True(WaitFor(Function() form.PanelDI0.BackColor = Color.Red))
        WriteBackplane("1 8040 80000000")
        Assert.True(WaitFor(Function() form.PanelDI31.BackColor = Color.Red AndAlso form.PanelDI0.BackColor = Color.Black))
        form.BtnAutoDI.PerformClick()
        Assert.Equal("Auto Scan DI Enable", form.BtnAutoDI.Text)
        Assert.True(form.BtnManualDI.Enabled)
        Assert.False(form.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub ExitAsksBeforeClosing()
        Start("1 8041")
        ' The reply must be armed before the click, because the message box runs its own modal
        ' loop and the poll timer fires inside it. The first item collected is the caption. "No"
        ' leaves the form open, and the later "Yes" is expected to dispose it.
        Dim shown As List(Of String) = AnswerMessageBox("No")
        form.BtnExit.PerformClick()
        Assert.Equal("Demo", shown(0))
        Assert.Contains("Do you want to Close Demo?", shown)
        Assert.False(form.IsDisposed)
        AnswerMessageBox("Yes")
        form.BtnExit.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub
End Class
