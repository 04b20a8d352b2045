Imports AIPolling

Public Class AIPollingTests

    ' Selects board 1 (card ID 1) and presses ACTIVE.
    Private Sub Activate(ByVal form As Form1)
        ' Index 1 is the second entry that StartListsTheScannedCardsAndSetsTheYLimits expects in
        ' the list, " 1: &H1".
        Find(Of ComboBox)(form, "cbxSelBoard").SelectedIndex = 1
        Find(Of Button)(form, "btnActive").PerformClick()
    End Sub

    ''' <summary>
    ''' DiBuf is a private field of the form, so it is read by reflection and cast to the sample
    ''' array the form plots.
    ''' </summary>
    Private Function DiBuf(ByVal form As Form1) As UInteger()
        Return CType(Field(form, "DiBuf"), UInteger())
    End Function

    <Fact>
    Public Sub StartListsTheScannedCardsAndSetsTheYLimits()
        Using form As Form1 = Start(Of Form1)()
            Dim boards As ComboBox = Find(Of ComboBox)(form, "cbxSelBoard")
            ' Each scanned card is listed as " N: &HN", and the default run is expected to find
            ' the two cards 0 and 1.
            Assert.Equal({" 0: &H0", " 1: &H1"}, boards.Items.Cast(Of String))
            Assert.Equal("&HFFFFFFFF", Find(Of TextBox)(form, "tbxYup").Text)
            Assert.Equal("&H0", Find(Of TextBox)(form, "tbxYdown").Text)
        End Using
    End Sub

    <Fact>
    Public Sub StartWithNoCardsListsNoBoards()
        ' With D64H_CARDS set to 0 the scan is expected to find nothing; the Finally clears the
        ' variable so later tests see the two cards again.
        Environment.SetEnvironmentVariable("D64H_CARDS", "0")
        Try
            Using form As Form1 = Start(Of Form1)()
                Assert.Empty(Find(Of ComboBox)(form, "cbxSelBoard").Items)
            End Using
        Finally
            Environment.SetEnvironmentVariable("D64H_CARDS", Nothing)
        End Try
    End Sub

    <Fact>
    Public Sub ActiveSamplesTheSineItWritesAndStopClosesTheCard()
        Using form As Form1 = Start(Of Form1)()
            Dim active As Button = Find(Of Button)(form, "btnActive")
            Activate(form)
            Assert.Equal("&STOP", active.Text)
            Assert.False(Find(Of Button)(form, "btnExit").Enabled)
            ' CardIsClosed returns False when the card cannot be opened again, which shows that
            ' ACTIVE left card 1 open.
            Assert.False(CardIsClosed(1), "ACTIVE did not open the selected card 1")
            Assert.False(Find(Of ComboBox)(form, "cbxSelBoard").Enabled, "another board can be picked while running")

            Assert.True(PumpUntil(Function() DiBuf(form)(256) <> 0), "no half was plotted")
            ' These three values fit a sine with a period of 1024 samples spanning the full range:
            ' it peaks at &HFFFFFFFF at sample 256, falls to the midpoint 2^31 at 512 and bottoms
            ' at 0 at 768.
            Assert.Equal(&HFFFFFFFFUI, DiBuf(form)(256))
            Assert.Equal(0UI, DiBuf(form)(768))
            Assert.Equal(2147483648UI, DiBuf(form)(512))

            active.PerformClick()
            Assert.Equal("&ACTIVE", active.Text)
            Assert.True(Find(Of Button)(form, "btnExit").Enabled)
            Assert.True(Find(Of ComboBox)(form, "cbxSelBoard").Enabled)
            Assert.True(CardIsClosed(1))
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
    Public Sub HalfTheSamplingRateHalvesThePeriod()
        Using form As Form1 = Start(Of Form1)()
            ' At rate 50 the test expects the period to shrink from 1024 to 512 samples, so the
            ' peak moves from 256 to 128 and the trough from 768 to 384.
            Find(Of TextBox)(form, "tbxSRate").Text = "50"
            Activate(form)
            Assert.True(PumpUntil(Function() DiBuf(form)(128) <> 0), "no half was plotted")
            Assert.Equal(&HFFFFFFFFUI, DiBuf(form)(128))
            Assert.Equal(0UI, DiBuf(form)(384))
            ' STOP is pressed so the card is closed before the form is disposed.
            Find(Of Button)(form, "btnActive").PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub MoreSamplesThanTheFreeMemoryAreRefused()
        Using form As Form1 = Start(Of Form1)()
            ' 40962 samples must be rejected with this message when ACTIVE is pressed, before any
            ' acquisition starts.
            Find(Of TextBox)(form, "tbxDataNum").Text = "40962"
            Assert.Equal("Too much samples to be acquired", MessageFrom(Sub() Activate(form)))
        End Using
    End Sub

End Class
