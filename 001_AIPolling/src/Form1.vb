' Scans the installed d64h boards and uses the chosen card to output a precomputed sine pattern on
' DO while acquiring DI into a double buffer, both asynchronously. Form1_Load fills the board list
' and DoBuf, and selecting a board sets bSelCardID. btnActive_Click both starts and stops: the
' button text is the running flag. While running, Timer1 polls for a filled half of the DI buffer,
' copies it into DiBuf and plots it. The handlers share wRtn, bSelCardID, dwDataNum and DiBuf.
Imports System.Math

Public Class Form1

    '---------------------------------------------------------------------
    ' Global constant
    '---------------------------------------------------------------------
    Const pi As Double = 3.14159265358979
    Const degree As Double = pi / 180
    Const maximum_fifo_loop_count As Integer = 2048
    '*********************************************************************
    ' Global Variables
    '*********************************************************************
    Dim wRtn As Int16
    Dim wTotalBoards As Int16
    Dim wBoardNo As Int16

    Dim bSelCardID As Byte
    ''' <summary>
    ''' Number of DI samples to acquire. It is overwritten from tbxDataNum on start and halved on
    ''' each tick, where PlotData uses it as its point count.
    ''' </summary>
    Dim dwDataNum As UInt32 = 40 * 1024
    ''' <summary>
    ''' Only indices 0 to 10239 are filled, giving ten sine periods of 1024 samples each.
    ''' </summary>
    Private DoBuf(10240) As UInt32  '// for waveform DO
    Private DiBuf(40960) As UInt32                                             '// for DI

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim bCardID As Byte
        Dim i As Integer

        ' Fills wTotalBoards. A nonzero return ends the program because no card can be used.
        wRtn = d64h_scan(wTotalBoards, 0)
        If wRtn <> 0 Then
            MsgBox("Driver Initial Error!!" & "Error Code:" & Str(wRtn))
            End
        End If

        For i = 0 To wTotalBoards - 1
            wRtn = d64h_cardinfo_get(i, bCardID)
            If wRtn <> 0 Then
                MsgBox("Get Card Information Err")
            End If
            ' The item index equals the board number i, so SelectedIndex can later serve as the
            ' board number.
            cbxSelBoard.Items.Add(Str(i) & ": " & "&H" & Hex(bCardID))
        Next i

        tbxYup.Text = "&HFFFFFFFF"
        tbxYdown.Text = "&H0"

        For i = 0 To 10240 - 1
            ' Maps the sine onto the full UInt32 range with a 1024-sample period. For i=256, sin
            ' 90° is 1, giving 4294967295. For i=768 it gives 0. For i=0 it gives 2147483647.5,
            ' which rounds to 2147483648.
            DoBuf(i) = 2147483647.5 * Sin((i Mod 1024) * 360 / 1024 * degree) + 2147483647.5
        Next i

    End Sub
    Private Sub cbxSelBoard_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxSelBoard.SelectedIndexChanged

        wBoardNo = cbxSelBoard.SelectedIndex
        wRtn = d64h_cardinfo_get(wBoardNo, bSelCardID)
        If wRtn <> 0 Then
            MsgBox("Get Card Information Err")
        End If

    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Runs the stop branch if acquisition is active, so the asynchronous operations are
        ' cleared and the card closed before the form goes away.
        If btnActive.Text = "&STOP" Then btnActive_Click(sender, e)
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnActive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActive.Click
        Dim ul_accessCount As Long
        Dim ul_freeCount As Long

        wBoardNo = cbxSelBoard.SelectedIndex

        ' CLng throws on non-numeric text, and the assignment to UInt32 throws on a negative
        ' value.
        dwDataNum = CLng(tbxDataNum.Text)

        If btnActive.Text = "&ACTIVE" Then

            btnActive.Text = "&STOP"
            btnExit.Enabled = False
            cbxSelBoard.Enabled = False

            '// Open Card
            wRtn = d64h_open(bSelCardID)
            If wRtn <> 0 Then
                MsgBox("Open Card Err." & "Error Code:" & Str(wRtn))
                btnActive.Text = "&ACTIVE"
                btnExit.Enabled = True
                cbxSelBoard.Enabled = True
                Exit Sub
            End If

            '// Check DI available memory
            wRtn = d64h_di_available_memory(bSelCardID, ul_freeCount)
            If wRtn <> 0 Then
                MsgBox("Memory error")
            End If

            ' Compares the bytes needed (4 per UInt32 sample) against the free count taken in
            ' units of 1024. With 40960 samples, 163840 bytes are needed, so the free count must
            ' be at least 160.
            If (dwDataNum * 4) > (ul_freeCount * 1024) Then
                MsgBox("Too much samples to be acquired")
                ' The text is already "&STOP", so this call runs the stop branch, restoring the
                ' controls and closing the card.
                btnActive_Click(sender, e)
                Exit Sub
            End If

            wRtn = d64h_do_config(bSelCardID, TRIG_SOURCE_INT_PACER, OREQ_DISABLE, OTRIG_HIGH)
            If wRtn <> 0 Then
                MsgBox("DO Config Error.Error Code =" & Str(wRtn))
            End If


            wRtn = d64h_di_config(bSelCardID, TRIG_SOURCE_INT_PACER, 0, DI_TRIG_RISING, IREQ_FALLING)
            If wRtn <> 0 Then
                MsgBox("DI Config Error.Error Code =" & Str(wRtn))
                btnActive_Click(sender, e)
                Exit Sub
            End If

            wRtn = d64h_di_async_dblbuf_mode(bSelCardID, DOUBLE_BUFFER_MODE_ENABLE)
            If wRtn <> 0 Then
                MsgBox("Disable DO double-buffer mode Error.Error Code =" & Str(wRtn))
                btnActive_Click(sender, e)
                Exit Sub
            End If

            wRtn = d64h_do_async_dblbuf_mode(bSelCardID, DOUBLE_BUFFER_MODE_ENABLE)
            If wRtn <> 0 Then
                MsgBox("Disable DO double-buffer mode Error.Error Code =" & Str(wRtn))
                btnActive_Click(sender, e)
                Exit Sub
            End If

            ' The ASYNCH_OP call returns at once while output continues, which is why DoBuf is a
            ' field that outlives this handler.
            wRtn = d64h_conti_writeport(bSelCardID, DoBuf(0), 10240, 65535, 100000, ASYNCH_OP)

            If wRtn <> 0 Then
                MsgBox("d64h_conti_pattern_write Error.Error Code =" & Str(wRtn))
                btnActive_Click(sender, e)
                Exit Sub
            End If

            ' The tbxSRate value is scaled by 1000, so 10 becomes 10000.
            wRtn = d64h_conti_readport(bSelCardID, DiBuf(0), dwDataNum, CType(tbxSRate.Text, Single) * 1000, ASYNCH_OP)


            If wRtn <> 0 Then
                MsgBox("Conti Read Port Error.Error Code =" & Str(wRtn))
                btnActive_Click(sender, e)
                Exit Sub
            End If

            ' Acquisition continues in the background. From here on only the timer reads data.
            Me.Timer1.Enabled = True 'start polling
        Else

            btnActive.Text = "&ACTIVE"
            btnExit.Enabled = True
            cbxSelBoard.Enabled = True
            ' The timer is disabled before the clear and close calls so that no tick queries a
            ' card being shut down.
            Me.Timer1.Enabled = False 'stop polling

            wRtn = d64h_di_async_clear(bSelCardID, ul_accessCount)
            If wRtn <> 0 Then
                MsgBox("DI Clear.Error Code =" & Str(wRtn))
            End If

            wRtn = d64h_do_async_clear(bSelCardID, ul_accessCount)
            If wRtn <> 0 Then
                MsgBox("DO Clear Error.Error Code =" & Str(wRtn))
            End If

            wRtn = d64h_close(bSelCardID)
            If wRtn <> 0 Then
                MsgBox("Close Card Err." & "Error Code:" & Str(wRtn))
            End If
        End If
    End Sub

    '//-----------------------------------------------------------------------
    '//   User define subroutine - PlotData
    '//   Input parameter:
    '//    g : Graphics object
    '//   Output parameter:
    '//    nothing
    '//   Purpose:
    '//    Plot data to the Picture box
    '//-----------------------------------------------------------------------
    Private Sub PlotData(ByVal g As Graphics)
        Dim redpen As New Pen(Color.Red)
        ' Sized to dwDataNum, which the tick has halved, so one half-buffer is drawn. The count
        ' must stay within the range of the UInt16 index j.
        Dim draw_data(dwDataNum - 1) As PointF
        Dim j As UInt16
        Dim tempbuf() As PointF
        Dim x_step As Single
        Dim y_scale As Single


        For j = draw_data.GetLowerBound(0) To draw_data.GetUpperBound(0)
            draw_data(j).X = j
            draw_data(j).Y = DiBuf(j)

        Next
        ReDim tempbuf(draw_data.GetUpperBound(0))
        x_step = pbxDisplay.Width / draw_data.Length
        ' Maps tbxYup to y=0 and tbxYdown to 97% of the height. For example, with a height of 200
        ' and a range of 0 to &HFFFFFFFF, a sample of 2147483648 lands near y=97.
        y_scale = CSng(pbxDisplay.Height * 0.97) / (CSng(tbxYup.Text) - CSng(tbxYdown.Text))
        For j = draw_data.GetLowerBound(0) To draw_data.GetUpperBound(0)
            tempbuf(j).X = draw_data(j).X * x_step
            tempbuf(j).Y = (CSng(tbxYup.Text) - draw_data(j).Y) * y_scale
        Next
        ' Clears the previous trace. Lines drawn through CreateGraphics are not kept and are
        ' erased by the next repaint.
        pbxDisplay.Refresh()
        g.DrawLines(redpen, tempbuf)
        redpen.Dispose()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Dim pHalfReady As Byte
        Dim g As Graphics = pbxDisplay.CreateGraphics


        '===========================================
        dwDataNum = CInt(tbxDataNum.Text / 2)

        '********************************************************
        '****Double buffer DI Start ********************
        wRtn = d64h_di_async_dblbuf_halfready(bSelCardID, pHalfReady, 0)
        If wRtn <> 0 Then
            Me.Timer1.Enabled = False
            MsgBox("async_dblbuf_halfready Error|!" & "Error Code:" & Str(wRtn))
            btnActive_Click(sender, e)
            g.Dispose()
        Else
            If pHalfReady Then
                ' Copies the filled half into the start of DiBuf. PlotData reads from the same
                ' buffer.
                wRtn = d64h_di_async_dblbuf_transfer(bSelCardID, DiBuf(0))
                If wRtn <> 0 Then
                    Me.Timer1.Enabled = False
                    MsgBox("async_dblbuf_transfer|!" & "Error Code:" & Str(wRtn))
                    btnActive_Click(sender, e)
                    g.Dispose()
                    Exit Sub
                End If


                PlotData(g)
                ' Lets the form process pending messages, such as the stop button, between ticks.
                Application.DoEvents()

            End If

            g.Dispose()
        End If
    End Sub
End Class
