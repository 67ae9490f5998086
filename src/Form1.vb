' Drives digital input and output cards in numbered slots through the Wincon library from a
' Windows form. foundModuleDIO asks the library for the module code in a slot and, from a fixed
' table of codes, sets the shared channel count DO_number or DI_number, the slot field, and which
' panels and buttons are usable. BtnDO_Click packs the output check boxes into OutTemp and writes
' it with the call matching DO_number, while scanDI reads the input slot with a call chosen by
' DI_number and showDI colours one panel per bit. At load the form probes slots 1 to 7 for the
' first output card and then for the first input card, and the slot combo boxes repeat the probe
' later. Writing and reading both depend on a probe having set the count and slot first.
Imports Wincon
Public Class Form1
    ''' <summary>
    ''' DI_number and DO_number hold the channel count of the probed card, with 0 meaning no usable
    ''' card, and every later step branches on them. slotDI and slotDO hold the slot passed to the
    ''' read and write calls. i is only the probe counter in Form1_Load.
    ''' </summary>
    Public DI_number, DO_number, slotDO, slotDI, i As Integer
    ''' <summary>
    ''' InData keeps the last word read from the input card; OutTemp accumulates one bit per output
    ''' check box, bit n for CheckBoxDOn. Long is used so that bit 31 stays a positive value that
    ''' Convert.ToUInt32 accepts.
    ''' </summary>
    Public InData, OutTemp As Long
    ''' <summary>
    ''' Holds the code from the most recent probe, whether it was an input or an output probe, so it
    ''' reflects whichever combo box or load loop ran last.
    ''' </summary>
    Public moduleCode As Integer

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Entry point that runs the message loop on a new form; the loop ends when the form is closed.
    ''' </summary>
    Shared Sub Main()
        Application.Run(New Form1())
    End Sub

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        ' Close raises the Closing event, so the exit button also passes through the confirmation
        ' below.
        Me.Close()
    End Sub

    Private Sub Form1_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Answering No sets Cancel, which keeps the form open; this covers the exit button and any
        ' other close request.
        If MsgBox("Do you want to Close Demo?", MsgBoxStyle.YesNo, "Demo") = MsgBoxResult.No Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Probes one slot and configures either the output side (DoChk True) or the input side from
    ''' the returned code. A code missing from the table for that side sets the count to 0, disables
    ''' the related buttons and hides all three panels. Because codes 42, 50, 54, 55 and 63 appear
    ''' in both tables, one slot can be picked for both input and output.
    ''' </summary>
    Private Sub foundModuleDIO(ByVal slot As Integer, ByVal DoChk As Boolean)
        Dim moduleName As String = ""
        ' The library returns the module code and, through moduleName, the name that is shown in
        ' the text box after "I-".
        moduleCode = Wincon.Wcon.System.GetNameOfModule(slot, moduleName)
        If DoChk Then
            slotDO = slot
            ' Clearing OutTemp on every output probe drops bits left over from a card probed
            ' earlier.
            OutTemp = 0
            TextBoxDO.Text = "I-" & moduleName
            BtnDO.Enabled = True
            ' The number of visible panels follows the channel count: 32 channels show all three,
            ' 16 show two, and 8, 6 or 4 show only Panel1.
            Select Case moduleCode
                Case 41
                    DO_number = 32
                    Panel1.Visible = True
                    Panel2.Visible = True
                    Panel3.Visible = True
                Case 42
                    DO_number = 16
                    Panel1.Visible = True
                    Panel2.Visible = True
                    Panel3.Visible = False
                Case 50
                    DO_number = 16
                    Panel1.Visible = True
                    Panel2.Visible = True
                    Panel3.Visible = False
                Case 54
                    DO_number = 8
                    Panel1.Visible = True
                    Panel2.Visible = False
                    Panel3.Visible = False
                Case 55
                    DO_number = 8
                    Panel1.Visible = True
                    Panel2.Visible = False
                    Panel3.Visible = False
                Case 56
                    DO_number = 16
                    Panel1.Visible = True
                    Panel2.Visible = True
                    Panel3.Visible = False
                Case 57
                    DO_number = 16
                    Panel1.Visible = True
                    Panel2.Visible = True
                    Panel3.Visible = False
                Case 60
                    DO_number = 6
                    Panel1.Visible = True
                    Panel2.Visible = False
                    Panel3.Visible = False
                Case 63
                    DO_number = 4
                    Panel1.Visible = True
                    Panel2.Visible = False
                    Panel3.Visible = False
                Case 64
                    DO_number = 8
                    Panel1.Visible = True
                    Panel2.Visible = False
                    Panel3.Visible = False
                Case 65
                    DO_number = 8
                    Panel1.Visible = True
                    Panel2.Visible = False
                    Panel3.Visible = False
                Case 66
                    DO_number = 8
                    Panel1.Visible = True
                    Panel2.Visible = False
                    Panel3.Visible = False
                Case 68
                    DO_number = 8
                    Panel1.Visible = True
                    Panel2.Visible = False
                    Panel3.Visible = False
                Case 69
                    DO_number = 8
                    Panel1.Visible = True
                    Panel2.Visible = False
                    Panel3.Visible = False
                Case Else
                    DO_number = 0
                    BtnDO.Enabled = False
                    TextBoxDO.Text = "Not Found DO Card"
                    Panel1.Visible = False
                    Panel2.Visible = False
                    Panel3.Visible = False
            End Select
        Else
            slotDI = slot
            TextBoxDI.Text = "I-" & moduleName
            BtnAutoDI.Enabled = True
            ' Manual scanning stays disabled while the timer is scanning, so only one of the two
            ' ways of reading is offered at a time.
            If Timer1.Enabled Then
                BtnManualDI.Enabled = False
            Else
                BtnManualDI.Enabled = True
            End If
            ' This table is separate from the output table: 40 is a 32-channel input code, and the
            ' 8-channel input codes differ from the 8-channel output codes.
            Select Case moduleCode
                Case 40
                    DI_number = 32
                    Panel4.Visible = True
                    Panel5.Visible = True
                    Panel6.Visible = True
                Case 42
                    DI_number = 16
                    Panel4.Visible = True
                    Panel5.Visible = True
                    Panel6.Visible = False
                Case 50
                    DI_number = 16
                    Panel4.Visible = True
                    Panel5.Visible = True
                    Panel6.Visible = False
                Case 51
                    DI_number = 16
                    Panel4.Visible = True
                    Panel5.Visible = True
                    Panel6.Visible = False
                Case 52
                    DI_number = 8
                    Panel4.Visible = True
                    Panel5.Visible = False
                    Panel6.Visible = False
                Case 53
                    DI_number = 16
                    Panel4.Visible = True
                    Panel5.Visible = True
                    Panel6.Visible = False
                Case 54
                    DI_number = 8
                    Panel4.Visible = True
                    Panel5.Visible = False
                    Panel6.Visible = False
                Case 55
                    DI_number = 8
                    Panel4.Visible = True
                    Panel5.Visible = False
                    Panel6.Visible = False
                Case 58
                    DI_number = 8
                    Panel4.Visible = True
                    Panel5.Visible = False
                    Panel6.Visible = False
                Case 63
                    DI_number = 4
                    Panel4.Visible = True
                    Panel5.Visible = False
                    Panel6.Visible = False
                Case Else
                    DI_number = 0
                    BtnAutoDI.Enabled = False
                    BtnManualDI.Enabled = False
                    TextBoxDI.Text = "Not Found DI Card"
                    Panel4.Visible = False
                    Panel5.Visible = False
                    Panel6.Visible = False
            End Select
        End If
    End Sub

    Private Sub ComboBoxDOSlot_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxDOSlot.SelectedIndexChanged
        ' Convert.ToInt16 throws FormatException if the combo text is not numeric, so the combo
        ' items must be plain slot numbers.
        Call foundModuleDIO(Convert.ToInt16(ComboBoxDOSlot.Text), True)
    End Sub

    Private Sub ComboBoxDISlot_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxDISlot.SelectedIndexChanged
        Call foundModuleDIO(Convert.ToInt16(ComboBoxDISlot.Text), False)
    End Sub

    ''' <summary>
    ''' The blocks below are cumulative thresholds: each one adds the next group of bits to OutTemp,
    ''' and only the block whose width equals DO_number performs the write. For example, with
    ''' DO_number 8 the code runs the blocks for more than 3, more than 5 and more than 7, builds
    ''' bits 0 to 7, and writes at the DO_number = 8 test. With 0, or any other count, nothing is
    ''' written.
    ''' </summary>
    Private Sub BtnDO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDO.Click
        ' Each bit is set when its box is checked and cleared otherwise, so OutTemp mirrors the
        ' boxes and not the previous write. Bits above the card's width are never touched.
        If DO_number > 3 Then
            If (CheckBoxDO0.Checked) Then
                OutTemp = OutTemp Or &H1&
            Else
                OutTemp = OutTemp And Not &H1&
            End If

            If (CheckBoxDO1.Checked) Then
                OutTemp = OutTemp Or &H2&
            Else
                OutTemp = OutTemp And Not &H2&
            End If

            If (CheckBoxDO2.Checked) Then
                OutTemp = OutTemp Or &H4&
            Else
                OutTemp = OutTemp And Not &H4&
            End If

            If (CheckBoxDO3.Checked) Then
                OutTemp = OutTemp Or &H8&
            Else
                OutTemp = OutTemp And Not &H8&
            End If
            ' OutTemp starts at 0 for each output slot, so it holds only this card's bits and
            ' fits Convert.ToByte.
            If DO_number = 4 Then Wincon.Wcon.i8063.DIO_DO_8(slotDO, Convert.ToByte(OutTemp))
        End If
        ' For a six-channel card: if boxes 0 and 5 are checked, OutTemp becomes &H1 Or &H20 = &H21
        ' = 33, which is written as one byte.
        If DO_number > 5 Then
            If (CheckBoxDO4.Checked) Then
                OutTemp = OutTemp Or &H10&
            Else
                OutTemp = OutTemp And Not &H10&
            End If
            If (CheckBoxDO5.Checked) Then
                OutTemp = OutTemp Or &H20&
            Else
                OutTemp = OutTemp And Not &H20&
            End If
            If DO_number = 6 Then Wincon.Wcon.i8060.DO_8(slotDO, Convert.ToByte(OutTemp))

        End If
        If DO_number > 7 Then
            If (CheckBoxDO6.Checked) Then
                OutTemp = OutTemp Or &H40&
            Else
                OutTemp = OutTemp And Not &H40&
            End If
            If (CheckBoxDO7.Checked) Then
                OutTemp = OutTemp Or &H80&
            Else
                OutTemp = OutTemp And Not &H80&
            End If
            If DO_number = 8 Then Wincon.Wcon.i8064.DO_8(slotDO, Convert.ToByte(OutTemp))
        End If
        ' For 16-channel cards the byte writes above are skipped because DO_number is not 4, 6 or
        ' 8, and the value reaches this 16-bit write. Bits 0 to 15 all checked give 65535, which
        ' fits Convert.ToUInt16.
        If DO_number > 15 Then
            If (CheckBoxDO8.Checked) Then
                OutTemp = OutTemp Or &H100&
            Else
                OutTemp = OutTemp And Not &H100&
            End If
            If (CheckBoxDO9.Checked) Then
                OutTemp = OutTemp Or &H200&
            Else
                OutTemp = OutTemp And Not &H200&
            End If
            If (CheckBoxDO10.Checked) Then
                OutTemp = OutTemp Or &H400&
            Else
                OutTemp = OutTemp And Not &H400&
            End If
            If (CheckBoxDO11.Checked) Then
                OutTemp = OutTemp Or &H800&
            Else
                OutTemp = OutTemp And Not &H800&
            End If
            If (CheckBoxDO12.Checked) Then
                OutTemp = OutTemp Or &H1000&
            Else
                OutTemp = OutTemp And Not &H1000&
            End If
            If (CheckBoxDO13.Checked) Then
                OutTemp = OutTemp Or &H2000&
            Else
                OutTemp = OutTemp And Not &H2000&
            End If
            If (CheckBoxDO14.Checked) Then
                OutTemp = OutTemp Or &H4000&
            Else
                OutTemp = OutTemp And Not &H4000&
            End If
            If (CheckBoxDO15.Checked) Then
                OutTemp = OutTemp Or &H8000&
            Else
                OutTemp = OutTemp And Not &H8000&
            End If
            If DO_number = 16 Then Wincon.Wcon.i8057.DO_16(slotDO, Convert.ToUInt16(OutTemp))
        End If
        ' With all 32 boxes checked OutTemp reaches 4294967295, the largest UInt32, so the
        ' conversion at the end still succeeds.
        If DO_number > 31 Then

            If (CheckBoxDO16.Checked) Then
                OutTemp = OutTemp Or &H10000&
            Else
                OutTemp = OutTemp And Not &H10000&
            End If
            If (CheckBoxDO17.Checked) Then
                OutTemp = OutTemp Or &H20000&
            Else
                OutTemp = OutTemp And Not &H20000&
            End If
            If (CheckBoxDO18.Checked) Then
                OutTemp = OutTemp Or &H40000&
            Else
                OutTemp = OutTemp And Not &H40000&
            End If
            If (CheckBoxDO19.Checked) Then
                OutTemp = OutTemp Or &H80000&
            Else
                OutTemp = OutTemp And Not &H80000&
            End If
            If (CheckBoxDO20.Checked) Then
                OutTemp = OutTemp Or &H100000&
            Else
                OutTemp = OutTemp And Not &H100000&
            End If
            If (CheckBoxDO21.Checked) Then
                OutTemp = OutTemp Or &H200000&
            Else
                OutTemp = OutTemp And Not &H200000&
            End If
            If (CheckBoxDO22.Checked) Then
                OutTemp = OutTemp Or &H400000&
            Else
                OutTemp = OutTemp And Not &H400000&
            End If
            If (CheckBoxDO23.Checked) Then
                OutTemp = OutTemp Or &H800000&
            Else
                OutTemp = OutTemp And Not &H800000&
            End If
            If (CheckBoxDO24.Checked) Then
                OutTemp = OutTemp Or &H1000000&
            Else
                OutTemp = OutTemp And Not &H1000000&
            End If
            If (CheckBoxDO25.Checked) Then
                OutTemp = OutTemp Or &H2000000&
            Else
                OutTemp = OutTemp And Not &H2000000&
            End If
            If (CheckBoxDO26.Checked) Then
                OutTemp = OutTemp Or &H4000000&
            Else
                OutTemp = OutTemp And Not &H4000000&
            End If
            If (CheckBoxDO27.Checked) Then
                OutTemp = OutTemp Or &H8000000&
            Else
                OutTemp = OutTemp And Not &H8000000&
            End If
            If (CheckBoxDO28.Checked) Then
                OutTemp = OutTemp Or &H10000000&
            Else
                OutTemp = OutTemp And Not &H10000000&
            End If
            If (CheckBoxDO29.Checked) Then
                OutTemp = OutTemp Or &H20000000&
            Else
                OutTemp = OutTemp And Not &H20000000&
            End If


            If (CheckBoxDO30.Checked) Then
                OutTemp = OutTemp Or &H40000000&
            Else
                OutTemp = OutTemp And Not &H40000000&
            End If
            If (CheckBoxDO31.Checked) Then
                OutTemp = OutTemp Or &H80000000&
            Else
                OutTemp = OutTemp And Not &H80000000&
            End If
            If DO_number = 32 Then Wincon.Wcon.i8041.DO_32(slotDO, Convert.ToUInt32(OutTemp))
        End If
    End Sub

    ''' <summary>
    ''' Colours one panel per input bit, red for a set bit and black for a clear one. The same
    ''' cumulative thresholds as in BtnDO_Click limit the update to the card's width, so panels
    ''' above DI_number keep whatever colour they had.
    ''' </summary>
    Private Sub showDI(ByVal InTemp As Long)
        ' A four-channel card passes only this first test and updates PanelDI0 to PanelDI3. An
        ' eight-channel card also passes the next test.
        If DI_number > 3 Then
            If (InTemp And &H1&) = 0 Then PanelDI0.BackColor = System.Drawing.Color.Black Else PanelDI0.BackColor = System.Drawing.Color.Red

            If (InTemp And &H2&) = 0 Then PanelDI1.BackColor = System.Drawing.Color.Black Else PanelDI1.BackColor = System.Drawing.Color.Red

            If (InTemp And &H4&) = 0 Then PanelDI2.BackColor = System.Drawing.Color.Black Else PanelDI2.BackColor = System.Drawing.Color.Red

            If (InTemp And &H8&) = 0 Then PanelDI3.BackColor = System.Drawing.Color.Black Else PanelDI3.BackColor = System.Drawing.Color.Red

        End If
        If DI_number > 7 Then

            If (InTemp And &H10&) = 0 Then PanelDI4.BackColor = System.Drawing.Color.Black Else PanelDI4.BackColor = System.Drawing.Color.Red

            If (InTemp And &H20&) = 0 Then PanelDI5.BackColor = System.Drawing.Color.Black Else PanelDI5.BackColor = System.Drawing.Color.Red

            If (InTemp And &H40&) = 0 Then PanelDI6.BackColor = System.Drawing.Color.Black Else PanelDI6.BackColor = System.Drawing.Color.Red

            If (InTemp And &H80&) = 0 Then PanelDI7.BackColor = System.Drawing.Color.Black Else PanelDI7.BackColor = System.Drawing.Color.Red

        End If
        ' For example, InTemp = &H0105 with DI_number 16 turns PanelDI0, PanelDI2 and PanelDI8 red
        ' and the other thirteen panels black.
        If DI_number > 15 Then

            If (InTemp And &H100&) = 0 Then PanelDI8.BackColor = System.Drawing.Color.Black Else PanelDI8.BackColor = System.Drawing.Color.Red

            If (InTemp And &H200&) = 0 Then PanelDI9.BackColor = System.Drawing.Color.Black Else PanelDI9.BackColor = System.Drawing.Color.Red

            If (InTemp And &H400&) = 0 Then PanelDI10.BackColor = System.Drawing.Color.Black Else PanelDI10.BackColor = System.Drawing.Color.Red

            If (InTemp And &H800&) = 0 Then PanelDI11.BackColor = System.Drawing.Color.Black Else PanelDI11.BackColor = System.Drawing.Color.Red

            If (InTemp And &H1000&) = 0 Then PanelDI12.BackColor = System.Drawing.Color.Black Else PanelDI12.BackColor = System.Drawing.Color.Red

            If (InTemp And &H2000&) = 0 Then PanelDI13.BackColor = System.Drawing.Color.Black Else PanelDI13.BackColor = System.Drawing.Color.Red

            If (InTemp And &H4000&) = 0 Then PanelDI14.BackColor = System.Drawing.Color.Black Else PanelDI14.BackColor = System.Drawing.Color.Red

            If (InTemp And &H8000&) = 0 Then PanelDI15.BackColor = System.Drawing.Color.Black Else PanelDI15.BackColor = System.Drawing.Color.Red

        End If
        ' Only a 32-channel card reaches the upper half of the word.
        If DI_number > 31 Then

            If (InTemp And &H10000&) = 0 Then PanelDI16.BackColor = System.Drawing.Color.Black Else PanelDI16.BackColor = System.Drawing.Color.Red

            If (InTemp And &H20000&) = 0 Then PanelDI17.BackColor = System.Drawing.Color.Black Else PanelDI17.BackColor = System.Drawing.Color.Red

            If (InTemp And &H40000&) = 0 Then PanelDI18.BackColor = System.Drawing.Color.Black Else PanelDI18.BackColor = System.Drawing.Color.Red

            If (InTemp And &H80000&) = 0 Then PanelDI19.BackColor = System.Drawing.Color.Black Else PanelDI19.BackColor = System.Drawing.Color.Red

            If (InTemp And &H100000&) = 0 Then PanelDI20.BackColor = System.Drawing.Color.Black Else PanelDI20.BackColor = System.Drawing.Color.Red

            If (InTemp And &H200000&) = 0 Then PanelDI21.BackColor = System.Drawing.Color.Black Else PanelDI21.BackColor = System.Drawing.Color.Red

            If (InTemp And &H400000&) = 0 Then PanelDI22.BackColor = System.Drawing.Color.Black Else PanelDI22.BackColor = System.Drawing.Color.Red

            If (InTemp And &H800000&) = 0 Then PanelDI23.BackColor = System.Drawing.Color.Black Else PanelDI23.BackColor = System.Drawing.Color.Red

            If (InTemp And &H1000000&) = 0 Then PanelDI24.BackColor = System.Drawing.Color.Black Else PanelDI24.BackColor = System.Drawing.Color.Red

            If (InTemp And &H2000000&) = 0 Then PanelDI25.BackColor = System.Drawing.Color.Black Else PanelDI25.BackColor = System.Drawing.Color.Red

            If (InTemp And &H4000000&) = 0 Then PanelDI26.BackColor = System.Drawing.Color.Black Else PanelDI26.BackColor = System.Drawing.Color.Red

            If (InTemp And &H8000000&) = 0 Then PanelDI27.BackColor = System.Drawing.Color.Black Else PanelDI27.BackColor = System.Drawing.Color.Red

            If (InTemp And &H10000000&) = 0 Then PanelDI28.BackColor = System.Drawing.Color.Black Else PanelDI28.BackColor = System.Drawing.Color.Red

            If (InTemp And &H20000000&) = 0 Then PanelDI29.BackColor = System.Drawing.Color.Black Else PanelDI29.BackColor = System.Drawing.Color.Red

            If (InTemp And &H40000000&) = 0 Then PanelDI30.BackColor = System.Drawing.Color.Black Else PanelDI30.BackColor = System.Drawing.Color.Red

            If (InTemp And &H80000000) = 0 Then PanelDI31.BackColor = System.Drawing.Color.Black Else PanelDI31.BackColor = System.Drawing.Color.Red

        End If
    End Sub

    ''' <summary>
    ''' Chooses the read call by channel count, not by module code: 4 and 8 channels share the byte
    ''' read, and 16 and 32 channels use the wider reads. If DI_number is 0 no read happens, InData
    ''' keeps its last value, and showDI then changes nothing because every threshold fails.
    ''' </summary>
    Private Sub scanDI()
        Select Case DI_number
            Case 4, 8
                InData = Wincon.Wcon.i8058.DI_8(slotDI)
            Case 16
                InData = Wincon.Wcon.i8051.DI_16(slotDI)
            Case 32
                InData = Wincon.Wcon.i8040.DI_32(slotDI)
        End Select
        ' The result goes through the shared InData field, so a later scan with no card still
        ' holds the previous reading.
        Call showDI(InData)
    End Sub

    Private Sub BtnManualDI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnManualDI.Click
        ' One read and display per click. The button is disabled while Timer1 runs and whenever no
        ' input card is found.
        Call scanDI()
    End Sub

    Private Sub BtnAutoDI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAutoDI.Click
        ' Toggles periodic scanning. The button caption names the action the next click will take,
        ' and manual scanning is re-enabled only when the timer stops.
        If Timer1.Enabled Then
            Timer1.Enabled = False
            BtnAutoDI.Text = "Auto Scan DI Enable"
            BtnManualDI.Enabled = True
        Else
            Timer1.Enabled = True
            BtnAutoDI.Text = "Auto Scan DI Disable"
            BtnManualDI.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Each tick performs the same read as a manual click, so the scan rate is the timer's
    ''' interval.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Call scanDI()
    End Sub

    ''' <summary>
    ''' Probes the output side first and then the input side, each time stopping at the first slot
    ''' whose code is in the table. For example, if only slot 3 holds an output card, slots 1, 2 and
    ''' 3 are probed, the loop stops with i = 4, and the combo box shows "3".
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        i = 1
        Do
            Call foundModuleDIO(i, True)
            i = i + 1
        Loop While i < 8 And DO_number = 0
        If DO_number <> 0 Then
            ComboBoxDOSlot.Text = CStr(slotDO)
        Else
            ' When no card is found, slot 7 was the last one probed and slotDO holds 7, while the
            ' combo box shows "1". DO_number stays 0, so BtnDO_Click writes nothing until a slot
            ' is chosen again.
            ComboBoxDOSlot.Text = "1"
        End If

        i = 1
        ' Running this after the output loop means the final moduleCode comes from the input
        ' probe. The two searches are independent, so the same slot may be selected for both.
        Do
            Call foundModuleDIO(i, False)
            i = i + 1
        Loop While i < 8 And DI_number = 0
        If DI_number <> 0 Then
            ComboBoxDISlot.Text = CStr(slotDI)
        Else
            ' As on the output side, a failed search leaves slotDI at 7 while the combo box shows
            ' "1".
            ComboBoxDISlot.Text = "1"
        End If
    End Sub

End Class
