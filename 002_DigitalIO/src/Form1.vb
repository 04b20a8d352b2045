''' <summary>
''' A Windows form drives a 32-channel digital I/O card through D64H. On load it scans the boards,
''' lists them in the combo box and sets up 32 output and 32 input picture boxes. Choosing a board
''' stores its card ID in bSelCardID. Active then opens that card, enables the boxes and starts
''' Timer1, which polls the input port. Clicking an output box toggles its flag in mpbof, rebuilds
''' the whole 32-bit word and writes it to the card. Stop closes the card, and a board must be
''' chosen before Active works.
''' </summary>
Public Class Form1

    Dim wRtn As Short
    Dim wTotalBoards As Short
    Dim wBoardNo As Short
    Dim bSelCardID As Byte
    Dim mpbo() As PictureBox
    ''' <summary>
    ''' Output bit states; element 0 is bit 0 and belongs to picture box 1.
    ''' </summary>
    Dim mpbof(31) As Boolean
    Dim mpbi() As PictureBox
    Dim mrbSetDio() As RadioButton

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim bCardID As Byte
        ' This local hides the field of the same name inside this method.
        Dim wBoardNo As UShort
        Dim wIdx As Short

        ' The board count is returned through wTotalBoards; a nonzero code ends the program at
        ' once.
        wRtn = D64H.d64h_scan(wTotalBoards, 0)
        If wRtn <> 0 Then
            MsgBox("Driver Initial Error!!Error Code:" & Str(wRtn))
            End
        End If

        If wTotalBoards > 0 Then
            For wBoardNo = 0 To wTotalBoards - 1
                wRtn = D64H.d64h_cardinfo_get(wBoardNo, bCardID)
                If wRtn <> 0 Then
                    MsgBox("Get Card Information Err")
                End If

                ' Item positions match board numbers, which cbxSelectBoard_SelectedIndexChanged
                ' relies on when it reads SelectedIndex.
                cbxSelectBoard.Items.Add(Str(wBoardNo) & ": &H" & Hex(bCardID))
            Next wBoardNo
        End If

        mpbo = ControlArrayUtils.getControlArray(gbxOutput, "pbOut", "")
        mpbi = ControlArrayUtils.getControlArray(gbxInput, "pbIn", "")

        ' The picture box arrays are used from 1 to 32, while mpbof is used from 0 to 31, hence
        ' wIdx - 1.
        For wIdx = 1 To 32

            mpbo(wIdx).Image = My.Resources.gray
            mpbi(wIdx).Image = My.Resources.gray

            mpbo(wIdx).Enabled = False
            mpbof(wIdx - 1) = False
            mpbi(wIdx).Enabled = False

            mpbo(wIdx).SizeMode = PictureBoxSizeMode.StretchImage
            mpbi(wIdx).SizeMode = PictureBoxSizeMode.StretchImage

            AddHandler mpbo(wIdx).Click, AddressOf SignalOutput

        Next wIdx

    End Sub

    Private Sub SignalOutput(ByVal sender As Object, ByVal e As EventArgs)
        Dim wPbIdx As Short
        Dim dwOutPort As UInteger
        Dim wBitIdx As UShort

        ' Drops the first five characters of the name; for example "pbOut7" gives "7", which is
        ' converted to 7.
        wPbIdx = CType(sender, PictureBox).Name.Remove(0, 5)
        mpbof(wPbIdx - 1) = Not mpbof(wPbIdx - 1)

        If mpbof(wPbIdx - 1) = False Then
            mpbo(wPbIdx).Image = My.Resources.gray
        Else
            mpbo(wPbIdx).Image = My.Resources.red
        End If

        dwOutPort = 0

        ' Every output is rewritten each time; for example, flags 0 and 3 set give 1 Or 8 = 9,
        ' shown as "9".
        For wBitIdx = 0 To 31
            If mpbof(wBitIdx) = True Then
                dwOutPort = dwOutPort Or Math.Pow(2, wBitIdx)
            End If
        Next wBitIdx

        tbxOutput.Text = Hex(dwOutPort)

        wRtn = D64H.d64h_do_writeport(bSelCardID, dwOutPort)

        If wRtn <> 0 Then
            MsgBox("Write DO port Error!!!")
        End If

    End Sub

    Private Sub cbxSelectBoard_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxSelectBoard.SelectedIndexChanged

        wBoardNo = cbxSelectBoard.SelectedIndex
        wRtn = D64H.d64h_cardinfo_get(wBoardNo, bSelCardID)

        If wRtn <> 0 Then
            MsgBox("Get Card Information Err")
        End If

    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' While running, this goes through the Stop branch, so the timer stops and the card is
        ' closed before the form goes away.
        If btnActive.Text = "&Stop" Then btnActive_Click(sender, e)
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnActive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActive.Click
        Dim wIdx As UShort

        If cbxSelectBoard.SelectedIndex = -1 Then
            MsgBox("Please Selected a Board!!!")
            Exit Sub
        End If

        If btnActive.Text = "&Stop" Then

            Timer1.Enabled = False
            btnExit.Enabled = True
            cbxSelectBoard.Enabled = True
            btnActive.Text = "&Active"

            wRtn = D64H.d64h_close(bSelCardID)

            If wRtn <> 0 Then
                MsgBox("Close Card Err.Error Code:" & Str(wRtn))
            End If

            For wIdx = 1 To 32
                mpbo(wIdx).Enabled = False
                mpbi(wIdx).Enabled = False
            Next wIdx

        Else

            ' The caption is set before the open call and put back if the open fails.
            btnActive.Text = "&Stop"
            wRtn = D64H.d64h_open(bSelCardID)

            If wRtn <> 0 Then
                MsgBox("Open Card Err.Error Code:" & Str(wRtn))
                btnActive.Text = "&Active"
                Exit Sub
            End If

            For wIdx = 1 To 32
                mpbo(wIdx).Enabled = True
                mpbi(wIdx).Enabled = True
            Next wIdx

            Timer1.Enabled = True
            btnExit.Enabled = False
            cbxSelectBoard.Enabled = False

        End If

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim dwInPort As UInteger
        Dim wBitIdx As UShort

        wRtn = D64H.d64h_di_readport(bSelCardID, dwInPort)

        If wRtn <> 0 Then
            Timer1.Enabled = False
            MsgBox("Read DI port Error!!!")
            ' The caption is still "&Stop" here, so this call closes the card and disables the
            ' boxes.
            btnActive_Click(sender, e)
            Exit Sub
        End If

        tbxInput.Text = Hex(dwInPort)

        For wBitIdx = 1 To 32
            ' Box n shows bit n-1; for example, &H5 lights boxes 1 and 3.
            If (dwInPort And Math.Pow(2, wBitIdx - 1)) <> 0 Then
                mpbi(wBitIdx).Image = My.Resources.red
            Else
                mpbi(wBitIdx).Image = My.Resources.gray
            End If
        Next wBitIdx

        Application.DoEvents()

    End Sub

End Class
