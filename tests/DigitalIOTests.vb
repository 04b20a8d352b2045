Imports System.Reflection
Imports Digital_IO

Public Class DigitalIOTests

    ''' <summary>
    ''' Only the top-left pixel is checked, so the lamp images are expected to be one solid colour.
    ''' </summary>
    Private Function IsRed(ByVal lamp As PictureBox) As Boolean
        Return CType(lamp.Image, Bitmap).GetPixel(0, 0).ToArgb = Color.Red.ToArgb
    End Function

    ' A user's click on a lamp raises its Click event.
    Private Sub Click(ByVal lamp As PictureBox)
        ' OnClick is protected on Control, and PictureBox has no PerformClick, so the method is
        ' called by reflection to raise Click.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(lamp, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub StartListsTheScannedCards()
        Using form As Form1 = Start(Of Form1)()
            Assert.Equal({" 0: &H0", " 1: &H1"}, Find(Of ComboBox)(form, "cbxSelectBoard").Items.Cast(Of String))
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheForm()
        Using form As Form1 = Start(Of Form1)()
            Find(Of Button)(form, "btnExit").PerformClick()
            Assert.True(form.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub ActiveWithoutABoardAsksForOne()
        Using form As Form1 = Start(Of Form1)()
            Dim active As Button = Find(Of Button)(form, "btnActive")
            ' No board has been picked yet, so ACTIVE must only show this prompt, leaving the
            ' button text and the lamps unchanged.
            Assert.Equal("Please Selected a Board!!!", MessageFrom(Sub() active.PerformClick()))
            Assert.Equal("&Active", active.Text)
            Assert.False(Find(Of PictureBox)(form, "pbOut1").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ClickedOutputLampsLightTheMatchingInputLamps()
        Using form As Form1 = Start(Of Form1)()
            Dim active As Button = Find(Of Button)(form, "btnActive")
            Find(Of ComboBox)(form, "cbxSelectBoard").SelectedIndex = 1
            active.PerformClick()
            Assert.True(Find(Of PictureBox)(form, "pbOut1").Enabled)
            Assert.True(Find(Of PictureBox)(form, "pbIn32").Enabled)
            Assert.False(Find(Of ComboBox)(form, "cbxSelectBoard").Enabled, "another board can be picked while active")

            ' Lamps 1 and 4 stand for bits 0 and 3, so the output word becomes 1 + 8 = 9, shown in
            ' decimal.
            Click(Find(Of PictureBox)(form, "pbOut1"))
            Click(Find(Of PictureBox)(form, "pbOut4"))
            Assert.True(IsRed(Find(Of PictureBox)(form, "pbOut1")))
            Assert.True(IsRed(Find(Of PictureBox)(form, "pbOut4")))
            Assert.False(IsRed(Find(Of PictureBox)(form, "pbOut2")))
            Assert.Equal("9", Find(Of TextBox)(form, "tbxOutput").Text)
            Dim dwInPort As UInteger
            ' Reading card 1 directly shows that the 9 written to its outputs comes back on its
            ' inputs; card 0 is checked so the value cannot come from the wrong card.
            d64h_di_readport(1, dwInPort)
            Assert.Equal(9UI, dwInPort)
            d64h_di_readport(0, dwInPort)
            Assert.NotEqual(9UI, dwInPort)

            Dim input As TextBox = Find(Of TextBox)(form, "tbxInput")
            ' tbxInput stays empty until the form's timer first reads the port, so the messages
            ' are pumped until it fills.
            Assert.True(PumpUntil(Function() input.Text <> ""), "the timer did not read the inputs")
            Assert.Equal("9", input.Text)
            For n As Integer = 1 To 32
                ' Of the 32 input lamps, only 1 and 4 (bits 0 and 3 of 9) should be red.
                Assert.Equal(n = 1 OrElse n = 4, IsRed(Find(Of PictureBox)(form, "pbIn" & n)))
            Next n

            ' A second click turns a lamp off again.
            Click(Find(Of PictureBox)(form, "pbOut4"))
            ' Turning lamp 4 off clears bit 3, so the output word drops from 9 to 1.
            Assert.False(IsRed(Find(Of PictureBox)(form, "pbOut4")))
            Assert.Equal("1", Find(Of TextBox)(form, "tbxOutput").Text)

            active.PerformClick()
            Assert.True(CardIsClosed(1))
            Assert.False(Find(Of PictureBox)(form, "pbOut1").Enabled)
            Assert.False(Find(Of PictureBox)(form, "pbIn1").Enabled)
            Assert.True(Find(Of ComboBox)(form, "cbxSelectBoard").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ACardThatFailsToOpenIsNotStarted()
        Using form As Form1 = Start(Of Form1)()
            Dim active As Button = Find(Of Button)(form, "btnActive")
            Find(Of ComboBox)(form, "cbxSelectBoard").SelectedIndex = 1
            ' The test opens card 1 itself first, so the program's own open fails with code -102,
            ' and neither the lamps nor the timer may be started.
            d64h_open(1)
            Assert.Equal("Open Card Err.Error Code:-102", MessageFrom(Sub() active.PerformClick()))
            Assert.Equal("&Active", active.Text)
            Assert.False(Find(Of PictureBox)(form, "pbOut1").Enabled)
            Assert.False(CType(Field(form, "_Timer1"), Timer).Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub AFailedReadStopsAfterOneMessage()
        Using form As Form1 = Start(Of Form1)()
            Dim active As Button = Find(Of Button)(form, "btnActive")
            Find(Of ComboBox)(form, "cbxSelectBoard").SelectedIndex = 1
            active.PerformClick()
            ' D64H_CARDS is changed only after ACTIVE, so the next timer read is expected to fail.
            ' The test expects exactly one read error and then a close error of -201, with the
            ' button back at &Active. PumpUntil runs inside MessageFrom so that both boxes are
            ' caught and closed.
            Environment.SetEnvironmentVariable("D64H_CARDS", "1")
            Try
                Assert.Equal("Read DI port Error!!!" & vbLf & "Close Card Err.Error Code:-201",
                             MessageFrom(Sub() PumpUntil(Function() active.Text = "&Active")))
            Finally
                Environment.SetEnvironmentVariable("D64H_CARDS", Nothing)
            End Try
        End Using
    End Sub

End Class
