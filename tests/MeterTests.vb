Imports System.IO.Ports
Imports telvatec

''' <summary>The meter jobs of the main window, through the serial-port stand-in and its meter.</summary>
Public Class MeterTests
    Private Shared ReadOnly Property Meter As MBusMeter
        Get
            Return MBusMeter.Current
        End Get
    End Property

    ''' <summary>
    ''' WaitIdle after the click lets the read run to its end before the form is checked.
    ''' </summary>
    Private Shared Sub Read(ByVal f As TelvaTec)
        f.contom.PerformClick()
        WaitIdle(f)
    End Sub

    <Fact>
    Public Sub ReadFillsTheFormFromTheMeter()
        Run(Sub()
                Dim f As TelvaTec = Fresh()
                Meter.Counter1 = 1234
                Meter.Counter2 = 87654321
                Meter.Vif2 = &H16
                Meter.Multipliers = {2, 3, 4, 5}
                Read(f)
                ' SND_NKE to address FE: its checksum is 0x40 + 0xFE = 0x13E, kept to the low byte
                ' 0x3E; the meter answers E5.
                Assert.Equal("Tx: 10  40  FE  3E  16", f.ListBox1.Items(0).ToString().Trim())
                Assert.Equal("Rx: E5", f.ListBox1.Items(1).ToString().Trim())
                ' Items(3) is the data reply: L 0x25 = 37 = 43 - 6, C 08, and the meter's primary
                ' address 01.
                Assert.StartsWith("Rx: 68 25 25 68 08 01", f.ListBox1.Items(3).ToString())
                Assert.Equal("1", f.indp1.Text)
                Assert.Equal("12345678", f.Ids1.Text)
                Assert.Equal("ABC", f.manufact.Text)
                Assert.Equal("0x01", f.generation.Text)
                Assert.Equal("Water", f.tlettura1.SelectedItem)
                ' The meter counts each data reply, so the first read shows access counter 1.
                Assert.Equal("1", f.counter1.Text)
                Assert.Equal("OK", f.busstate.Text)
                Assert.Equal(1234, CInt(f.contatore1.Text))
                Assert.Equal(87654321, CInt(f.contatore2.Text))
                Assert.Equal("Volume 1 l", f.um1.SelectedItem)
                Assert.Equal("Volume 1 m^3", f.um2.SelectedItem)
                ' The four multiplier bytes at the end of the reply fill ms1, md1, ms2 and md2 in
                ' that order.
                Assert.Equal({2D, 3D, 4D, 5D}, {f.ms1.Value, f.md1.Value, f.ms2.Value, f.md2.Value})
                Assert.True(f.writet.Enabled)
                ' Once the job is done the button has its caption back and the port is closed.
                Assert.Equal(testip(55), f.contom.Text)
                Assert.False(ComPort.IsOpen)
            End Sub)
    End Sub

    <Fact>
    Public Sub ReadAtAnotherRateScansTheRatesWhenConfirmed()
        Run(Sub()
                Dim f As TelvaTec = Fresh()
                Meter.BaudRate = 9600
                Answer("OK")
                f.contom.PerformClick()
                ' The scan ends when the caption is restored, so the test waits for that.
                WaitUntil(Function() f.contom.Text = testip(55))
                Assert.Equal(testip(34), Shown(0))
                Assert.Equal("9600", f.baudrate.SelectedItem)
                Assert.Equal("12345678", f.Ids1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub WriteChangesTheMeterAndANewReadShowsIt()
        Run(Sub()
                Dim f As TelvaTec = Fresh()
                Read(f)
                f.contatore1.Text = "4321"
                f.um1.SelectedItem = "Volume 10 l"
                f.ms1.Value = 7
                Answer("OK", "OK")
                f.writet.PerformClick()
                WaitIdle(f)
                Assert.Equal({testip(48), testip(50), testip(40)}, Shown)
                Assert.Equal(4321, Meter.Counter1)
                Assert.Equal(&H14, Meter.Vif1)
                Assert.Equal(7, Meter.Multipliers(0))
                ' indp1 still holds 1 from the read, so byte 9 leaves the meter at address 1.
                Assert.Equal(1, Meter.PrimaryAddress)
                ' Zeroing the field first proves the next read brings 4321 back from the meter.
                f.contatore1.Text = "0"
                Read(f)
                Assert.Equal(4321, CInt(f.contatore1.Text))
                Assert.Equal("Volume 10 l", f.um1.SelectedItem)
                Assert.Equal(7D, f.ms1.Value)
            End Sub)
    End Sub

    <Fact>
    Public Sub WriteConfigurationKeepsThePrimaryAddress()
        Run(Sub()
                Dim f As TelvaTec = Fresh()
                Read(f)
                f.indp1.Text = "9"
                f.contatore2.Text = "77"
                Answer("OK", "OK")
                f.writec.PerformClick()
                WaitIdle(f)
                Assert.Equal(testip(40), Shown.Last())
                Assert.Equal(77, Meter.Counter2)
                Assert.Equal(1, Meter.PrimaryAddress)
            End Sub)
    End Sub

    <Fact>
    Public Sub PrimaryAddressChangesAndTheMeterAnswersThere()
        Run(Sub()
                Dim f As TelvaTec = Fresh()
                Read(f)
                f.indp1.Text = "9"
                Answer("OK", "OK")
                f.upa.PerformClick()
                WaitIdle(f)
                Assert.Equal({testip(51), testip(52), testip(40)}, Shown)
                Assert.Equal(9, Meter.PrimaryAddress)
                f.address.Value = 9
                f.indp1.Text = "0"
                Read(f)
                Assert.Equal("9", f.indp1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub BaudRateChangesAndTheConnectionFollows()
        Run(Sub()
                Dim f As TelvaTec = Fresh()
                f.nbaudrate.SelectedItem = "300"
                Answer("OK", "OK")
                f.ubr.PerformClick()
                WaitIdle(f)
                Assert.Equal(testip(40), Shown.Last())
                Assert.Equal(300, Meter.BaudRate)
                Assert.Equal("300", f.baudrate.SelectedItem)
                Read(f)
                Assert.Equal(testip(55), f.contom.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Address255IsSentWithNoWaitForAnAnswer()
        Run(Sub()
                Dim f As TelvaTec = Fresh()
                f.address.Value = 255
                f.nbaudrate.SelectedItem = "9600"
                Answer("OK", "OK")
                f.ubr.PerformClick()
                WaitIdle(f)
                Assert.Equal(testip(38), Shown.Last())
                Assert.Equal(9600, Meter.BaudRate)
                Assert.Single(f.ListBox1.Items)
            End Sub)
    End Sub

    <Fact>
    Public Sub LogCopiesAllOrSelectedLinesAndClears()
        Run(Sub()
                Dim f As TelvaTec = Fresh()
                Read(f)
                Dim lines As List(Of String) = f.ListBox1.Items.Cast(Of Object)().Select(Function(o) o.ToString()).ToList()
                f.copy1.PerformClick()
                Assert.Equal(String.Join(vbNewLine, lines) & vbNewLine, Clipboard.GetText())
                f.ListBox1.ClearSelected()
                f.ListBox1.SetSelected(0, True)
                f.ListBox1.SetSelected(2, True)
                f.copy2.PerformClick()
                Assert.Equal(lines(0) & lines(2), Clipboard.GetText())
                f.copy3.PerformClick()
                Assert.Empty(f.ListBox1.Items)
                Assert.False(f.copy1.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub MediumListsItsUnitsAndAddressesLimitTheButtons()
        Run(Sub()
                Dim f As TelvaTec = Fresh()
                f.tlettura1.SelectedItem = "Electricity"
                Assert.Equal(17, f.um1.Items.Count)
                Assert.True(f.um1.Items.Cast(Of String)().All(Function(u) u.StartsWith("Energy") OrElse u.StartsWith("No VIF")))
                f.address.Value = 252
                Assert.False(f.contom.Enabled Or f.writet.Enabled Or f.writec.Enabled Or f.upa.Enabled Or f.ubr.Enabled)
                f.address.Value = 255
                Assert.False(f.contom.Enabled Or f.writet.Enabled Or f.writec.Enabled Or f.upa.Enabled)
                Assert.True(f.ubr.Enabled)
                f.address.Value = 1
                Assert.True(f.contom.Enabled And f.ubr.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub ErrorsAreShown()
        Run(Sub()
                Dim f As TelvaTec = Fresh()
                Meter.Status = 4
                Read(f)
                Assert.Equal(testip(42), f.busstate.Text)
                f.portacom.Items.Add("COM9")
                f.portacom.SelectedItem = "COM9"
                f.contom.PerformClick()
                Assert.Equal({testip(54)}, Shown)
                ' As a user empties the box.
                f.address.Controls.OfType(Of TextBox)().First().Text = ""
                ' With the address box emptied, ubr shows testip(43) instead of sending.
                f.ubr.PerformClick()
                Assert.Equal(testip(43), Shown.Last())
            End Sub)
    End Sub

    <Fact>
    Public Sub FrameRules()
        Run(Sub()
                Dim f As TelvaTec = Fresh()
                Assert.Equal("37", bcd("25"))
                Assert.Equal("09", bcd("09"))
                Assert.Equal("25", rbcd("37"))
                Assert.Equal("07", rbcd("7"))
                ' checksum1 sums bytes 1 to 2: 0x40 + 0xFE = 0x13E, low byte 0x3E.
                Assert.Equal(&H3E, f.checksum1(New Byte() {&H10, &H40, &HFE, 0, &H16}, 1, 2))
                ' cccs takes the manufacturer word's low and high bytes in decimal: 67 + 4 × 256 =
                ' 1091 = 1·1024 + 2·32 + 3, letters 1, 2, 3, "ABC".
                Assert.Equal("ABC", f.cccs("67", "4"))
                ' caricabcd, caricamsgb and onlyconf are non-public instance members, so
                ' reflection reaches them.
                Dim caricabcd = GetType(TelvaTec).GetMethod("caricabcd", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                ' 1234 as BCD bytes low first is 0x34, 0x12, 0, 0, listed in decimal as 52, 18, 0,
                ' 0; in "9912345678" the first four bytes hold 12345678, 0x78 = 120 first.
                Assert.Equal({"52", "18", "00", "00"}, CType(caricabcd.Invoke(f, {"1234"}), String()).Take(4))
                Assert.Equal({"120", "86", "52", "18"}, CType(caricabcd.Invoke(f, {"9912345678"}), String()).Take(4))
                f.indp1.Text = "5"
                f.contatore1.Text = "12"
                f.contatore2.Text = "34"
                Dim caricamsgb = GetType(TelvaTec).GetMethod("caricamsgb", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Dim frame() As Byte = caricamsgb.Invoke(f, Nothing)
                Assert.Equal(43, frame.Length)
                ' Header 68, L 0x25 twice, 68, C 0x53 and address FE; byte 9 carries indp1 (5) and
                ' byte 19 medium 7.
                Assert.Equal({&H68, &H25, &H25, &H68, &H53, &HFE}, frame.Take(6).ToArray())
                Assert.Equal({5, 7}, {frame(9), frame(19)})
                ' Byte 22 is counter 1's VIF and byte 23 the low BCD byte of "12"; byte 41 is the
                ' checksum over bytes 4 to 40, the range the meter checks.
                Assert.Equal({&H10, &H12}, {frame(22), frame(23)})
                Assert.Equal(&H34, frame(31))
                Assert.Equal(f.checksum1(frame, 4, 40), frame(41))
                Dim conf As Reflection.FieldInfo = GetType(TelvaTec).GetField("onlyconf", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                ' With onlyconf at 1, byte 9 becomes 255, which the meter takes as no address
                ' change.
                conf.SetValue(f, 1)
                Assert.Equal(255, CType(caricamsgb.Invoke(f, Nothing), Byte())(9))
            End Sub)
    End Sub
End Class
