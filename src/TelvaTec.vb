' Runs a serial-port session with a numbered device from a Windows form, to read its
' configuration, write a new one, or change its address or baud rate. Button handlers check the
' input, open ComPort through checkcom, set the step number attivita and start Timer1. Timer1's
' tick handler is a state machine that sends one frame per step and polls for the answer. A lone
' 0xE5 byte moves the session on, and the long configuration answer is collected byte by byte by
' Timer2 into letturac and decoded by caricaconf2. The shared counters stoplettura and tentativi
' limit resends and empty polls, and the umisura table links unit codes in frames to entries of
' the um1 and um2 lists.
Imports System.IO.Ports
Public Class TelvaTec
    ''' <summary>
    ''' Number of bytes ComPort.BytesToRead reported waiting at the latest poll; it sizes the
    ''' receive buffer.
    ''' </summary>
    Public bread As Integer
    ''' <summary>
    ''' Number of bytes the latest ComPort.Read actually returned; the hex dumps of steps 2 and 6
    ''' use it, while steps 8 and 10 use bread.
    ''' </summary>
    Public nread As Integer
    Public i As Integer
    ''' <summary>
    ''' Current step of the Timer1 state machine: 1–2 handshake before a read, 3–4 read request and
    ''' Timer2 capture, 5–6 handshake before a write, 7–8 configuration write, 9–10 address or
    ''' baud-rate change.
    ''' </summary>
    Public attivita As Integer
    ''' <summary>
    ''' Counts polls within a waiting step; two unexpected single-byte answers or three empty polls
    ''' send the machine back to its sending step.
    ''' </summary>
    Public tentativi As Integer
    ''' <summary>
    ''' Alternates the read request of step 3 between its two frames, starting again from the first
    ''' after each accepted handshake.
    ''' </summary>
    Public passaggio As Integer
    ''' <summary>
    ''' Counts sends in the current sending step: steps 1, 3 and 5 give up on the third entry, steps
    ''' 7 and 9 on the fourth; contom, writet and writec set it to 0 before starting.
    ''' </summary>
    Public stoplettura As Integer
    ''' <summary>
    ''' Unit table, rows 0–33 and columns 0–4 used: 0 is the 8-bit unit code as a binary string, 1
    ''' the quantity, 2 the scale text, 3 a 15-character flag string read at tlettura1's index + 2,
    ''' 4 the row's position in the um1/um2 lists or empty when not listed.
    ''' </summary>
    Public umisura(34, 5) As String
    ''' <summary>
    ''' Baud index at which an automatic baud scan began; 3 means no scan is running, because the
    ''' scan only cycles indexes 0 to 2.
    ''' </summary>
    Public crindex As Integer = 3
    Dim tenf As Integer
    ''' <summary>
    ''' Next write index into letturac while Timer2 collects an answer.
    ''' </summary>
    Dim posizione As Integer
    ''' <summary>
    ''' Hex text of the bytes Timer2 has captured so far, logged when the frame ends or reading
    ''' fails.
    ''' </summary>
    Dim strg2 As String = ""
    ''' <summary>
    ''' Which action started the exchange: 0 writet, 1 writec, 2 upa, 3 ubr; caricamsgb and step 9
    ''' choose their frame from it.
    ''' </summary>
    Dim onlyconf As Integer

    ''' <summary>
    ''' Fills the port list and selects its last entry, disables ubr for addresses 251–253, and puts
    ''' both baud lists on their second entry.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        portacom.Items.Clear()
        Dim porta() As String = System.IO.Ports.SerialPort.GetPortNames()
        Dim indice As Integer
        For indice = 0 To porta.Length - 1
            portacom.Items.Add(porta(indice))
        Next
        ' After the loop indice equals the number of ports, so indice − 1 is the last port; with
        ' no ports nothing is selected.
        If indice > 0 Then
            portacom.SelectedIndex = indice - 1
        End If
        If address.Value > 250 And address.Value < 254 Then
            ubr.Enabled = False
        Else
            ubr.Enabled = True
        End If
        baudrate.SelectedIndex = 1
        nbaudrate.SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' Releases the port and Timer1, then End terminates the whole application, not just this form.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            If (ComPort.IsOpen = True) Then
                ComPort.Dispose()
            End If
        Catch
        End Try
        Timer1.Dispose()
        End
    End Sub
    ''' <summary>
    ''' Runs one step per tick. The step blocks are separate If statements checked in order, so a
    ''' block that sets a higher attivita lets that block run in the same tick; sending in step 1,
    ''' for instance, is followed at once by the first poll of step 2.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            Dim mmssg(), mmsgrx(), mmsgf() As Byte
            Dim strg, strgf As String
            If attivita = 1 Then
                stoplettura = stoplettura + 1
                ' The first two entries send the handshake; on the third the port is closed and
                ' the baud scan below decides whether another rate is tried.
                If stoplettura < 3 Then
                    strg = ""
                    ' address.Text is converted to the byte at index 2; a value outside 0–255 or
                    ' non-numeric text throws and ends in the handler's Catch.
                    mmssg = {&H10, &H40, address.Text, &H3E, &H16}
                    ' Index 3 becomes the sum of bytes 1 and 2 modulo 256, e.g. 0x40 + 0xFE =
                    ' 0x13E gives 0x3E for address 254.
                    mmssg(3) = checksum1(mmssg, 1, 2)
                    ComPort.Write(mmssg, 0, 5)
                    bar1.Value = 25
                    For i As Integer = 0 To mmssg.Length - 1
                        strg = strg & Hex(mmssg(i)).PadLeft(2, "0") & "  "
                    Next
                    addriga("Tx: " & strg)
                    attivita = 2
                    tentativi = 0
                Else
                    chiudiporte()
                    ' No scan yet: after the user agrees, the starting index is kept in crindex,
                    ' the rate moves to the next of three (2 wraps to 0) and the read restarts
                    ' through contom.
                    If crindex = 3 Then
                        If dialogo(testip(33), testip(34)) Then
                            crindex = baudrate.SelectedIndex
                            If baudrate.SelectedIndex = 2 Then
                                baudrate.SelectedIndex = 0
                            Else
                                baudrate.SelectedIndex += 1
                            End If
                            stoplettura = 0
                            chiudiporte()
                            ' The port was closed above, so contom's checkcom reopens it and
                            ' applies the newly selected rate.
                            contom.PerformClick()
                        End If
                    Else
                        ' Scan running: keep advancing until the index is back where it began.
                        ' Starting at 1, the rates tried are 1, 2, 0 and 1 again; the failure at
                        ' that last 1 matches crindex and ends the scan with message 35.
                        If crindex <> baudrate.SelectedIndex Then
                            If baudrate.SelectedIndex = 2 Then
                                baudrate.SelectedIndex = 0
                            Else
                                baudrate.SelectedIndex += 1
                            End If
                            stoplettura = 0
                            chiudiporte()
                            contom.PerformClick()
                        Else
                            Me.Cursor = Cursors.Arrow
                            chiudiporte()
                            avvisoex(testip(35))
                            crindex = 3
                        End If
                    End If
                    ' Reached after every third failed entry, whether or not another scan round
                    ' was started.
                    stoplettura = 0
                    Mporte.Enabled = True
                    pind.Enabled = True
                    writet.Enabled = True
                End If
            End If
            If attivita = 2 Then
                strgf = ""
                bread = ComPort.BytesToRead
                ' ReDim mmsgf(bread) gives bread + 1 elements, so mmsgf(0) exists even when
                ' nothing has arrived.
                ReDim mmsgf(bread)
                If bread > 0 Then
                    ' Timer1 is paused while the answer is handled and restarted only on the paths
                    ' that keep the session going.
                    Timer1.Stop()
                    nread = ComPort.Read(mmsgf, 0, bread)
                    For i As Integer = 0 To nread - 1
                        strgf = strgf & Hex(mmsgf(i)).PadLeft(2, "0") & " "
                    Next
                    addriga("Rx: " & strgf)
                    ' More than one byte, or a single 0x3F, ends the session with message 36 and
                    ' clears any baud scan.
                    If nread > 1 Or mmsgf(0) = &H3F Then
                        chiudiporte()
                        Me.Cursor = Cursors.Arrow
                        avvisoex(testip(36))
                        Mporte.Enabled = True
                        pind.Enabled = True
                        writet.Enabled = True
                        crindex = 3
                    ElseIf mmsgf(0) = &HE5 Then
                        ubr.Enabled = True
                        stoplettura = 0
                        attivita = 3
                        passaggio = 0
                        crindex = 3
                        ComPort.DiscardInBuffer()
                        connst.Image = My.Resources.cc1
                        Timer1.Start()
                    Else
                        tentativi = tentativi + 1
                        If tentativi = 2 Then
                            tentativi = 0
                            attivita = 1
                        End If
                        Timer1.Start()
                    End If
                Else
                    tentativi = tentativi + 1
                    If tentativi = 3 Then
                        tentativi = 0
                        attivita = 1
                    End If
                    Timer1.Start()
                End If
            End If
            ' Sends the read request at most twice, switching frame each time through passaggio;
            ' the third entry stops everything with message 37.
            If attivita = 3 Then
                stoplettura = stoplettura + 1
                If stoplettura < 3 Then
                    strg = ""
                    If passaggio = 0 Then
                        mmssg = {&H10, &H5B, address.Text, &H59, &H16}
                        passaggio = 1
                    Else
                        mmssg = {&H10, &H7B, address.Text, &H79, &H16}
                        passaggio = 0
                    End If

                    ' The checksum placeholder at index 3 is replaced by the sum of bytes 1 and 2
                    ' modulo 256, so the frame matches the address actually used.
                    mmssg(3) = checksum1(mmssg, 1, 2)
                    ComPort.Write(mmssg, 0, 5)
                    For i As Integer = 0 To mmssg.Length - 1
                        strg = strg & Hex(mmssg(i)).PadLeft(2, "0") & "  "
                    Next
                    addriga("Tx: " & strg)
                    attivita = 4
                    ComPort.DiscardInBuffer()
                    tentativi = 0
                Else
                    Timer1.Stop()
                    attesa.Visible = False
                    pbar.Stop()
                    chiudiporte()
                    Me.Cursor = Cursors.Arrow
                    avvisoex(testip(37))
                    stoplettura = 0
                End If
            End If
            ' Hands reading to Timer2: Timer1 stops and the capture position and hex text start
            ' fresh. Timer2 later either finishes the read or sets step 3 and restarts Timer1.
            If attivita = 4 Then
                Timer1.Stop()
                strg2 = ""
                posizione = 0
                ComPort.DiscardInBuffer()
                Timer2.Start()
            End If
            ' Steps 5 and 6 repeat the handshake of steps 1 and 2 before a write, but with no baud
            ' scan: the third entry closes the port with message 35 and leaves Mporte, pind and
            ' writet as they are.
            If attivita = 5 Then
                stoplettura = stoplettura + 1
                If stoplettura < 3 Then
                    strg = ""
                    mmssg = {&H10, &H40, address.Text, &H3E, &H16}
                    mmssg(3) = checksum1(mmssg, 1, 2)
                    ComPort.Write(mmssg, 0, 5)
                    bar1.Value = 25
                    For i As Integer = 0 To mmssg.Length - 1
                        strg = strg & Hex(mmssg(i)).PadLeft(2, "0") & "  "
                    Next
                    addriga("Tx: " & strg)
                    attivita = 6
                    tentativi = 0
                Else
                    chiudiporte2()
                    Me.Cursor = Cursors.Arrow
                    avvisoex(testip(35))
                    stoplettura = 0
                End If
            End If
            ' Polls for the handshake answer before a write, with the same counting rules as step
            ' 2.
            If attivita = 6 Then
                strg = ""
                bread = ComPort.BytesToRead
                ReDim mmsgrx(bread)
                If bread > 0 Then
                    Timer1.Stop()
                    nread = ComPort.Read(mmsgrx, 0, bread)
                    For i As Integer = 0 To nread - 1
                        strg = strg & Hex(mmsgrx(i)).PadLeft(2, "0") & " "
                    Next
                    addriga("Rx: " & strg)
                    ' Failure mirrors step 2, except that crindex is left unchanged.
                    If nread > 1 Or mmsgrx(0) = &H3F Then
                        attesa.Visible = False
                        chiudiporte()
                        Me.Cursor = Cursors.Arrow
                        avvisoex(testip(36))
                        Mporte.Enabled = True
                        pind.Enabled = True
                        writet.Enabled = True
                    ElseIf mmsgrx(0) = &HE5 Then
                        ubr.Enabled = True
                        stoplettura = 0
                        attivita = 7
                        passaggio = 0
                        ComPort.DiscardInBuffer()
                        connst.Image = My.Resources.cc1
                        Timer1.Start()
                    Else
                        tentativi = tentativi + 1
                        If tentativi = 2 Then
                            tentativi = 0
                            attivita = 5
                        End If
                        Timer1.Start()
                    End If
                Else
                    tentativi = tentativi + 1
                    If tentativi = 3 Then
                        tentativi = 0
                        attivita = 5
                    End If
                    Timer1.Start()
                End If
            End If
            If attivita = 7 Then
                ' From here Timer1 ticks every 1000 ms; only Timer2's successful read sets 500
                ' again.
                Timer1.Interval = 1000
                stoplettura = stoplettura + 1
                ' Up to three sends of the 43-byte frame built by caricamsgb; the fourth entry
                ' stops with message 39.
                If stoplettura < 4 Then
                    strg = ""
                    mmssg = caricamsgb()
                    ComPort.Write(mmssg, 0, 43)
                    For i As Integer = 0 To mmssg.Length - 1
                        strg = strg & Hex(mmssg(i)).PadLeft(2, "0") & "  "
                    Next
                    addriga("Tx: " & strg)
                    ' Address 255 gets no answer check: right after sending, the session ends with
                    ' message 38.
                    If CInt(Trim(address.Text)) = 255 Then
                        Timer1.Stop()
                        attesa.Visible = False
                        pbar.Stop()
                        stoplettura = 0
                        chiudiporte2()
                        Me.Cursor = Cursors.Arrow
                        avvisoex(testip(38))
                    Else
                        attivita = 8
                        tentativi = 0
                    End If
                Else
                    Timer1.Stop()
                    attesa.Visible = False
                    pbar.Stop()
                    chiudiporte2()
                    Me.Cursor = Cursors.Arrow
                    avvisoex(testip(39))
                    stoplettura = 0
                End If
            End If
            ' Timer1 is paused while polling. An answer starting with 0xE5 finishes with message
            ' 40, any other answer keeps waiting without counting, and three empty polls resend
            ' from step 7.
            If attivita = 8 Then
                strgf = ""
                Timer1.Stop()
                bread = ComPort.BytesToRead
                ReDim mmsgf(bread)
                If bread > 0 Then
                    nread = ComPort.Read(mmsgf, 0, bread)
                    For i As Integer = 0 To bread - 1
                        strgf = strgf & Hex(mmsgf(i)).PadLeft(2, "0") & " "
                    Next
                    addriga("Rx: " & strgf)
                    If mmsgf(0) = &HE5 Then
                        Timer1.Stop()
                        attesa.Visible = False
                        pbar.Stop()
                        chiudiporte2()
                        Me.Cursor = Cursors.Arrow
                        avvisoex(testip(40))
                        passaggio = 0
                    Else
                        Timer1.Start()
                    End If
                Else
                    tentativi = tentativi + 1
                    If tentativi = 3 Then
                        tentativi = 0
                        attivita = 7
                    End If
                    Timer1.Start()
                End If
            End If
            ' Sends the address-change frame when onlyconf is 2 and the baud-rate frame otherwise;
            ' like step 7 it allows three sends and expects no answer from address 255.
            If attivita = 9 Then
                stoplettura = stoplettura + 1
                If stoplettura < 4 Then
                    strg = ""
                    If onlyconf = 2 Then
                        ' Index 5 takes the device address and index 9 the new address from indp1;
                        ' the checksum at index 10 covers indexes 4 to 9 (Length − 3).
                        mmssg = {&H68, 6, 6, &H68, &H73, &HFE, &H51, 1, &H7A, 1, &H3E, &H16}
                        mmssg(5) = address.Text
                        mmssg(9) = indp1.Text
                        mmssg(10) = checksum1(mmssg, 4, mmssg.Length - 3)
                        ComPort.Write(mmssg, 0, 12)
                    Else
                        ' The byte at index 6 is one of three fixed values chosen by nbaudrate's
                        ' index, and the checksum at index 7 covers indexes 4 to 6.
                        If nbaudrate.SelectedIndex = 0 Then
                            mmssg = {&H68, &H3, &H3, &H68, &H53, address.Text, &HB8, &H9, &H16}
                            mmssg(7) = checksum1(mmssg, 4, 6)
                        ElseIf nbaudrate.SelectedIndex = 1 Then
                            mmssg = {&H68, &H3, &H3, &H68, &H53, address.Text, &HBB, &HC, &H16}
                            mmssg(7) = checksum1(mmssg, 4, 6)
                        Else
                            mmssg = {&H68, &H3, &H3, &H68, &H53, address.Text, &HBD, &HE, &H16}
                            mmssg(7) = checksum1(mmssg, 4, 6)
                        End If
                        ComPort.Write(mmssg, 0, 9)
                    End If
                    For i As Integer = 0 To mmssg.Length - 1
                        strg = strg & Hex(mmssg(i)).PadLeft(2, "0") & "  "
                    Next
                    addriga("Tx: " & strg)
                    If CInt(Trim(address.Text)) = 255 Then
                        Timer1.Stop()
                        attesa.Visible = False
                        pbar.Stop()
                        stoplettura = 0
                        chiudiporte2()
                        Panel3.Enabled = True
                        Me.Cursor = Cursors.Arrow
                        avvisoex(testip(38))
                    Else
                        attivita = 10
                        tentativi = 0
                    End If
                Else
                    Timer1.Stop()
                    attesa.Visible = False
                    pbar.Stop()
                    chiudiporte2()
                    Panel3.Enabled = True
                    Me.Cursor = Cursors.Arrow
                    avvisoex(testip(39))
                    stoplettura = 0
                End If
            End If
            ' Polls for the answer to step 9 with the same rules as step 8, returning to step 9
            ' after three empty polls.
            If attivita = 10 Then
                strgf = ""
                Timer1.Stop()
                bread = ComPort.BytesToRead
                ReDim mmsgf(bread)
                If bread > 0 Then
                    nread = ComPort.Read(mmsgf, 0, bread)
                    For i As Integer = 0 To bread - 1
                        strgf = strgf & Hex(mmsgf(i)).PadLeft(2, "0") & " "
                    Next
                    addriga("Rx: " & strgf)
                    If mmsgf(0) = &HE5 Then
                        attesa.Visible = False
                        pbar.Stop()
                        Me.Cursor = Cursors.Arrow
                        chiudiporte2()
                        Panel3.Enabled = True
                        avvisoex(testip(40))
                        ' The connect list takes over the new rate, so the next checkcom opens the
                        ' port at it.
                        baudrate.SelectedIndex = nbaudrate.SelectedIndex
                    Else
                        Timer1.Start()
                    End If
                Else
                    tentativi = tentativi + 1
                    If tentativi = 3 Then
                        tentativi = 0
                        attivita = 9
                    End If
                    Timer1.Start()
                End If
            End If
        Catch ex As Exception
            ' Any exception in a step stops the machine and shows message 41. PerformClick raises
            ' Button4's Click, which ends the application, only while Button4 is enabled, and
            ' ListBox1_SelectedValueChanged ties that to a selected log line.
            Timer1.Stop()
            avvisoex(testip(41))
            Button4.PerformClick()
        End Try
    End Sub
    ''' <summary>
    ''' Adds the bytes from index da to a inclusive and keeps the last two hex digits of the sum,
    ''' which is the sum modulo 256. Example: 0x5B + 0xFE = 0x159, text "159", kept "59", result
    ''' 0x59; PadLeft covers sums below 0x10.
    ''' </summary>
    Function checksum1(ByVal mmssg() As Byte, ByVal da As Integer, ByVal a As Integer) As Byte
        Dim cs As Integer
        Dim s3 As String

        For i As Integer = da To a
            cs = cs + mmssg(i)
        Next
        s3 = Hex(cs).PadLeft(2, "0")
        s3 = s3.Substring(s3.Length - 2, 2)
        checksum1 = Convert.ToInt32(s3, 16)
    End Function
    ''' <summary>
    ''' Appends a log line and selects it so the list scrolls to the end, then enables the three
    ''' copy buttons.
    ''' </summary>
    Private Sub addriga(ByVal txt As String)
        ListBox1.ClearSelected()
        ' Text over 100 characters becomes two items: the first 100 characters, and an indented
        ' rest without its last character, which for the hex dumps here is the trailing space. The
        ' second item holds the whole remainder however long it is.
        If txt.Length > 100 Then
            ListBox1.Items.Add(txt.Substring(0, 100))
            ListBox1.SelectedIndex = ListBox1.Items.Count - 1
            ListBox1.Items.Add("      " & txt.Substring(100, txt.Length - 101))
            ListBox1.SelectedIndex = ListBox1.Items.Count - 1
        Else
            ListBox1.Items.Add(txt)
            ListBox1.SelectedIndex = ListBox1.Items.Count - 1
        End If
        ListBox1.SelectedIndex = ListBox1.Items.Count - 1
        copy1.Enabled = True
        copy2.Enabled = True
        copy3.Enabled = True
    End Sub
    ''' <summary>
    ''' Resets the inputs to defaults. Setting tlettura1 to index 5 raises
    ''' tlettura1_SelectedIndexChanged when the index changes, and that handler reads umisura, so
    ''' umisura must already be filled.
    ''' </summary>
    Private Sub inizia()
        indp1.Text = "0"
        tlettura1.SelectedIndex = 5
        ms1.Value = 1
        md1.Value = 1
        ms2.Value = 1
        md2.Value = 1
        nbaudrate.SelectedItem = baudrate.SelectedItem
    End Sub
    ''' <summary>
    ''' Decodes the configuration answer in letturac into the form's fields, using fixed offsets
    ''' into the frame Timer2 collected.
    ''' </summary>
    Private Sub caricaconf2()
        Dim stringa_vif As String
        Dim somma As String = ""
        indp1.Text = letturac(5).ToString
        ' The texts of bytes 7–10 are each prepended, so byte 10's text comes first and byte 7's
        ' last; the counters at 22–25 and 30–33 are built the same way.
        For i As Integer = 7 To 10
            somma = rbcd(letturac(i).ToString) & somma
        Next
        Ids1.Text = somma
        ' Bytes 11 and 12 become three letters through cccs.
        manufact.Text = cccs(letturac(11).ToString, letturac(12).ToString)
        generation.Text = "0x" & Hex(letturac(13)).PadLeft(2, "0")
        ' Byte 14 holds the list index plus 2, the inverse of caricamsgb's SelectedIndex + 2.
        ' Setting it rebuilds the unit lists and column 4 of umisura, so it has to come before um1
        ' and um2 are set.
        tlettura1.SelectedIndex = letturac(14) - 2
        counter1.Text = letturac(15).ToString
        ' cnumero2 puts bit 7 first, so character 5 is bit 2 of byte 16; when it is set the status
        ' shows message 42 in red.
        If (cnumero2(letturac(16))).Substring(5, 1) = "1" Then
            busstate.ForeColor = Color.DarkRed
            busstate.Text = testip(42)
        Else
            busstate.ForeColor = Color.FromArgb(48, 87, 120)
            busstate.Text = "OK"
        End If

        ' The unit code in byte 21 is matched against column 0, and column 4 gives the um1
        ' position. A code not listed for the current tlettura1 index has an empty column 4, the
        ' conversion throws and um1 keeps its selection.
        stringa_vif = cnumero2(letturac(21))
        For i As Integer = 0 To 33
            If umisura(i, 0) = stringa_vif Then
                Try
                    um1.SelectedIndex = umisura(i, 4)
                Catch
                End Try
            End If
        Next
        somma = ""
        For i As Integer = 22 To 25
            somma = rbcd(letturac(i).ToString) & somma
        Next
        contatore1.Text = somma
        stringa_vif = cnumero2(letturac(29))
        For i As Integer = 0 To 33
            If umisura(i, 0) = stringa_vif Then
                Try
                    um2.SelectedIndex = umisura(i, 4)
                Catch
                End Try
            End If
        Next
        somma = ""
        For i As Integer = 30 To 33
            somma = rbcd(letturac(i).ToString) & somma
        Next
        ' Bytes 36–39 fill the four numeric fields; a value outside any field's range throws and
        ' all four fall back to 1.
        Try
            ms1.Value = CInt(letturac(36))
            md1.Value = CInt(letturac(37))
            ms2.Value = CInt(letturac(38))
            md2.Value = CInt(letturac(39))
        Catch
            ms1.Value = 1
            md1.Value = 1
            ms2.Value = 1
            md2.Value = 1
        End Try
        contatore2.Text = somma
        nbaudrate.SelectedItem = (baudrate.SelectedItem)
    End Sub
    ''' <summary>
    ''' Unpacks three letters from a 16-bit value whose low byte is numero. Bit 15 is skipped, and
    ''' bits 14–10, 9–5 and 4–0 each give a number to which 64 is added. Example: numero 67 (0x43)
    ''' and numero2 4 give 0x0443, with groups 1, 2 and 3, so "ABC".
    ''' </summary>
    Function cccs(ByVal numero As String, ByVal numero2 As String) As String
        Dim a1, b1, c1, strw As String

        Dim s1 As String = cnumero(CInt(numero))
        Dim s2 As String = cnumero(CInt(numero2))
        ' cnumero gives bits lowest first, so s3 holds bits 0 to 15 of the value in order; the
        ' reversal below puts bit 15 first.
        Dim s3 As String = s1 & s2
        strw = ""
        For i As Integer = 0 To 15
            strw = s3(i) & strw
        Next
        ' Character 0 (bit 15) is skipped, and each 5-bit group is padded to eight characters for
        ' Convert.ToByte in base 2.
        a1 = "000" & strw.Substring(1, 5)
        b1 = "000" & strw.Substring(6, 5)
        c1 = "000" & strw.Substring(11, 5)
        Return Chr(Convert.ToByte(a1, 2) + 64) & Chr(Convert.ToByte(b1, 2) + 64) & Chr(Convert.ToByte(c1, 2) + 64)
    End Function
    ''' <summary>
    ''' Returns the low 8 bits of numero as text, bit 0 first; 6 gives "01100000".
    ''' </summary>
    Function cnumero(ByVal numero As Integer) As String
        Dim ba As New System.Collections.BitArray(New Integer() {numero})
        Dim s1 As String = ""
        For i As Integer = 7 To 0 Step -1
            If ba(i) = False Then
                s1 = "0" & s1
            Else
                s1 = "1" & s1
            End If
        Next
        Return s1
    End Function
    ''' <summary>
    ''' Returns the low 8 bits of numero as text, bit 7 first; 6 gives "00000110", the form used in
    ''' column 0 of umisura.
    ''' </summary>
    Function cnumero2(ByVal numero As Integer) As String
        Dim ba As New System.Collections.BitArray(New Integer() {numero})
        Dim s1 As String = ""
        For i As Integer = 0 To 7
            If ba(i) = False Then
                s1 = "0" & s1
            Else
                s1 = "1" & s1
            End If
        Next
        Return s1
    End Function
    ''' <summary>
    ''' Disposes Timer1 and the port, then End terminates the application rather than only this
    ''' form.
    ''' </summary>
    Private Sub TelvaTec_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Timer1.Dispose()
        If (ComPort.IsOpen = True) Then
            ComPort.Close()
            ComPort.Dispose()
        End If
        Me.Dispose()
        End
    End Sub

    Private Sub TelvaTec_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        caricalingua(leggidefault(1))
        ' Clears columns 0–4 of every used row, so rows not yet listed compare as empty strings.
        For i As Integer = 0 To 33
            umisura(i, 0) = ""
            umisura(i, 1) = ""
            umisura(i, 2) = ""
            umisura(i, 3) = ""
            umisura(i, 4) = ""
        Next
        ' Rows 0–31 take codes 0 to 31 in order: eight energy scales in Wh, eight in J, then eight
        ' volume and eight mass scales. Rows 32 and 33 carry two further codes.
        umisura(0, 0) = "00000000"
        umisura(0, 1) = "Energy"
        umisura(0, 2) = "1 mWh"
        ' The flag string is read at character tlettura1.SelectedIndex + 2. At the default index
        ' 5, character 7 is '0' for energy and mass rows and '1' for volume rows and the all-ones
        ' last row, so the lists offer eight volume scales plus "No VIF".
        umisura(0, 3) = "001010000011110"

        umisura(1, 0) = "00000001"
        umisura(1, 1) = "Energy"
        umisura(1, 2) = "10 mWh"
        umisura(1, 3) = "001010000011110"

        umisura(2, 0) = "00000010"
        umisura(2, 1) = "Energy"
        umisura(2, 2) = "100 mWh"
        umisura(2, 3) = "001010000011110"

        umisura(3, 0) = "00000011"
        umisura(3, 1) = "Energy"
        umisura(3, 2) = "1 Wh"
        umisura(3, 3) = "001010000011110"

        umisura(4, 0) = "00000100"
        umisura(4, 1) = "Energy"
        umisura(4, 2) = "10 Wh"
        umisura(4, 3) = "001010000011110"

        umisura(5, 0) = "00000101"
        umisura(5, 1) = "Energy"
        umisura(5, 2) = "100 Wh"
        umisura(5, 3) = "001010000011110"

        umisura(6, 0) = "00000110"
        umisura(6, 1) = "Energy"
        umisura(6, 2) = "1 KWh"
        umisura(6, 3) = "001010000011110"

        umisura(7, 0) = "00000111"
        umisura(7, 1) = "Energy"
        umisura(7, 2) = "10 KWh"
        umisura(7, 3) = "001010000011110"

        umisura(8, 0) = "00001000"
        umisura(8, 1) = "Energy"
        umisura(8, 2) = "1 J"
        umisura(8, 3) = "001010000011110"

        umisura(9, 0) = "00001001"
        umisura(9, 1) = "Energy"
        umisura(9, 2) = "10 J"
        umisura(9, 3) = "001010000011110"

        umisura(10, 0) = "00001010"
        umisura(10, 1) = "Energy"
        umisura(10, 2) = "100 J"
        umisura(10, 3) = "001010000011110"

        umisura(11, 0) = "00001011"
        umisura(11, 1) = "Energy"
        umisura(11, 2) = "1 KJ"
        umisura(11, 3) = "001010000011110"

        umisura(12, 0) = "00001100"
        umisura(12, 1) = "Energy"
        umisura(12, 2) = "10 KJ"
        umisura(12, 3) = "001010000011110"

        umisura(13, 0) = "00001101"
        umisura(13, 1) = "Energy"
        umisura(13, 2) = "100 KJ"
        umisura(13, 3) = "001010000011110"

        umisura(14, 0) = "00001110"
        umisura(14, 1) = "Energy"
        umisura(14, 2) = "1 MJ"
        umisura(14, 3) = "001010000011110"

        umisura(15, 0) = "00001111"
        umisura(15, 1) = "Energy"
        umisura(15, 2) = "10 MJ"
        umisura(15, 3) = "001010000011110"

        umisura(16, 0) = "00010000"
        umisura(16, 1) = "Volume"
        umisura(16, 2) = "1 ml"
        umisura(16, 3) = "000101110100000"

        umisura(17, 0) = "00010001"
        umisura(17, 1) = "Volume"
        umisura(17, 2) = "10 ml"
        umisura(17, 3) = "000101110100000"

        umisura(18, 0) = "00010010"
        umisura(18, 1) = "Volume"
        umisura(18, 2) = "100 ml"
        umisura(18, 3) = "000101110100000"

        umisura(19, 0) = "00010011"
        umisura(19, 1) = "Volume"
        umisura(19, 2) = "1 l"
        umisura(19, 3) = "000101110100000"

        umisura(20, 0) = "00010100"
        umisura(20, 1) = "Volume"
        umisura(20, 2) = "10 l"
        umisura(20, 3) = "000101110100000"

        umisura(21, 0) = "00010101"
        umisura(21, 1) = "Volume"
        umisura(21, 2) = "100 l"
        umisura(21, 3) = "000101110100000"

        umisura(22, 0) = "00010110"
        umisura(22, 1) = "Volume"
        umisura(22, 2) = "1 m^3"
        umisura(22, 3) = "000101110100000"

        umisura(23, 0) = "00010111"
        umisura(23, 1) = "Volume"
        umisura(23, 2) = "10 m^3"
        umisura(23, 3) = "000101110100000"

        umisura(24, 0) = "00011000"
        umisura(24, 1) = "Mass"
        umisura(24, 2) = "1 g"
        umisura(24, 3) = "000101000000000"

        umisura(25, 0) = "00011001"
        umisura(25, 1) = "Mass"
        umisura(25, 2) = "10 g"
        umisura(25, 3) = "000101000000000"

        umisura(26, 0) = "00011010"
        umisura(26, 1) = "Mass"
        umisura(26, 2) = "100 g"
        umisura(26, 3) = "000101000000000"

        umisura(27, 0) = "00011011"
        umisura(27, 1) = "Mass"
        umisura(27, 2) = "1 Kg"
        umisura(27, 3) = "000101000000000"

        umisura(28, 0) = "00011100"
        umisura(28, 1) = "Mass"
        umisura(28, 2) = "10 Kg"
        umisura(28, 3) = "000101000000000"

        umisura(29, 0) = "00011101"
        umisura(29, 1) = "Mass"
        umisura(29, 2) = "100 Kg"
        umisura(29, 3) = "000101000000000"

        umisura(30, 0) = "00011110"
        umisura(30, 1) = "Mass"
        umisura(30, 2) = "1 t"
        umisura(30, 3) = "000101000000000"

        umisura(31, 0) = "00011111"
        umisura(31, 1) = "Mass"
        umisura(31, 2) = "10 t"
        umisura(31, 3) = "000101000000000"

        umisura(32, 0) = "01101110"
        umisura(32, 1) = "H.C.A."
        umisura(32, 2) = ""
        umisura(32, 3) = "000000001000000"

        umisura(33, 0) = "01101111"
        umisura(33, 1) = "No VIF"
        umisura(33, 2) = ""
        umisura(33, 3) = "111111111111111"
        ' Runs last, after the whole table exists, because it triggers the list rebuild that reads
        ' column 3.
        inizia()
    End Sub

    ''' <summary>
    ''' Lets only digits and backspace through by marking every other key as handled.
    ''' </summary>
    Private Sub contatore1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (e.KeyChar >= "0" And e.KeyChar <= "9") Or (e.KeyChar = ControlChars.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If

    End Sub
    Private Sub contatore2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (e.KeyChar >= "0" And e.KeyChar <= "9") Or (e.KeyChar = ControlChars.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If

    End Sub
    ''' <summary>
    ''' Copies the selected log lines joined with no separator.
    ''' </summary>
    Private Sub copy2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles copy2.Click
        Dim a As String = ""
        Dim o As Integer
        If ListBox1.SelectedIndices.Count > 0 Then
            For Each o In ListBox1.SelectedIndices
                a = a & ListBox1.Items(o).ToString
            Next
            Clipboard.SetText(a)
        End If
    End Sub
    ''' <summary>
    ''' Builds the 43-byte configuration frame: the length 0x25 (37) sits at indexes 1 and 2, 37
    ''' bytes run from index 4 to 40, then the checksum at 41 and 0x16 at 42, so 37 + 6 = 43 matches
    ''' the Write count in step 7.
    ''' </summary>
    Private Function caricamsgb() As Byte()
        Dim ss1(), ss2(), ss3() As String
        Dim mmssg() As Byte
        Dim pindp1 As String
        ' writec (onlyconf 1) sends 255 at index 9 instead of indp1's text.
        If onlyconf = 1 Then
            pindp1 = "255"
        Else
            pindp1 = indp1.Text
        End If
        Dim vfc1, vfc2 As Integer
        ' The unit code is found through column 4, which holds each listed row's list position;
        ' with no selection the code 00010011 is used.
        If um1.SelectedIndex > -1 Then
            For j = 0 To 33
                If umisura(j, 4) = um1.SelectedIndex.ToString Then
                    vfc1 = Convert.ToInt16(umisura(j, 0), 2)
                End If
            Next
        Else
            vfc1 = Convert.ToInt16("00010011", 2)
        End If
        If um2.SelectedIndex > -1 Then
            For j = 0 To 33
                If umisura(j, 4) = um2.SelectedIndex.ToString Then
                    vfc2 = Convert.ToInt16(umisura(j, 0), 2)
                End If
            Next
        Else
            vfc2 = Convert.ToInt16("00010011", 2)
        End If

        ' caricabcd returns pairs lowest first, so element 0 of each array goes to the lowest byte
        ' of its field.
        ss2 = caricabcd(Trim(contatore1.Text))
        ss3 = caricabcd(Trim(contatore2.Text))
        ss1 = caricabcd(Trim(Ids1.Text))

        ' String and Integer elements are converted to Byte as the array is built; a value outside
        ' 0–255 or non-numeric text throws, and the Timer1 handler catches it.
        mmssg = {&H68, &H25, &H25, &H68, &H53, &HFE, &H51, 1, &H7A, pindp1, 7, &H79, ss1(0), ss1(1), ss1(2), ss1(3), &HFF, &HFF, &HFF, tlettura1.SelectedIndex + 2, &H8C, &H40, vfc1, ss2(0), ss2(1), ss2(2), ss2(3), &H8C, &H80, &H40, vfc2, ss3(0), ss3(1), ss3(2), ss3(3), &HF, &HA0, 0, 0, 0, 0, &HF4, &H16}
        ' Index 5 is overwritten with the address and indexes 37–40 with the four numeric fields,
        ' and the checksum then covers indexes 4 to 40.
        mmssg(5) = address.Value
        mmssg(37) = ms1.Value
        mmssg(38) = md1.Value
        mmssg(39) = ms2.Value
        mmssg(40) = md2.Value
        mmssg(41) = checksum1(mmssg, 4, (mmssg.Length - 3))
        Return mmssg
    End Function
    ''' <summary>
    ''' Keeps the last eight characters of the zero-padded text and splits them into four
    ''' two-character pairs for bcd, lowest pair first. "1234" becomes "00001234" and yields
    ''' bcd("34"), bcd("12"), bcd("00"), bcd("00"); longer text loses its leading digits, and the
    ''' fifth element stays Nothing.
    ''' </summary>
    Private Function caricabcd(ByVal binario As String) As String()
        Dim s1 As String
        Dim p2(4) As String
        s1 = "00000000" & binario
        s1 = s1.Substring(s1.Length - 8, 8)
        p2(0) = bcd(s1.Substring(6, 2))
        p2(1) = bcd(s1.Substring(4, 2))
        p2(2) = bcd(s1.Substring(2, 2))
        p2(3) = bcd(s1.Substring(0, 2))
        Return p2
    End Function
    ''' <summary>
    ''' Shows a message for every empty required field, and only when all are filled opens the port
    ''' and asks for confirmation. Address 254 needs a second confirmation; address 255 skips the
    ''' handshake and starts at step 7, any other address at step 5.
    ''' </summary>
    Private Sub writet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles writet.Click
        onlyconf = 0
        Dim uscita As Integer = 1
        If address.Text = "" Then
            avvisoex(testip(43))
            uscita = 0
        End If
        If indp1.Text = "" Then
            avvisoex(testip(44))
            uscita = 0
        End If
        If contatore1.Text = "" Then
            avvisoex(testip(45))
            uscita = 0
        End If
        If contatore2.Text = "" Then
            avvisoex(testip(46))
            uscita = 0
        End If
        If md1.Text = "" Or ms1.Text = "" Or md2.Text = "" Or ms2.Text = "" Then
            avvisoex(testip(47))
            uscita = 0
        End If
        If uscita = 1 Then
            Dim confermato As Integer = 0
            If checkcom() Then
                If dialogo(testip(33), testip(48)) Then
                    If address.Value = 254 Then
                        If dialogo(testip(49), testip(50)) Then
                            confermato = 1
                        End If
                    Else
                        confermato = 1
                    End If
                    If confermato = 1 Then
                        If address.Value = 255 Then
                            attivita = 7
                        Else
                            attivita = 5
                        End If
                        stoplettura = 0
                        bar1.Value = 0
                        attesa.Visible = True
                        pbar.Start()
                        Panel3.Enabled = False
                        Me.Cursor = Cursors.WaitCursor
                        Timer1.Start()
                    End If

                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Starts the baud-rate change at step 9 after confirmation, asking a second time for addresses
    ''' 254 and 255.
    ''' </summary>
    Private Sub ubr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ubr.Click
        onlyconf = 3
        If address.Text = "" Then
            avvisoex(testip(43))
        Else
            If checkcom() Then
                Dim confermato As Integer = 0
                If dialogo(testip(33), testip(51)) Then
                    If address.Value = 254 Or address.Value = 255 Then
                        If dialogo(testip(33), testip(52)) Then
                            confermato = 1
                        End If
                    Else
                        confermato = 1
                    End If
                    If confermato = 1 Then
                        attivita = 9
                        Timer1.Start()
                        bar1.Value = 0
                        attesa.Visible = True
                        Panel3.Enabled = False
                        Me.Cursor = Cursors.WaitCursor
                        pbar.Start()
                        Panel3.Enabled = False
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Opens the port and starts the read at step 1, after setting an address above 254 to 254; the
    ''' baud scan in Timer1 calls this handler again after each rate switch.
    ''' </summary>
    Private Sub contom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles contom.Click
        If checkcom() Then
            If address.Text = "" Then
                avvisoex(testip(43))
            Else
                If Trim(address.Text) = "" Or CInt(Trim(address.Text)) > 254 Then address.Value = 254
                attivita = 1
                stoplettura = 0
                Timer1.Start()
                writet.Enabled = False
                bar1.Value = 0
                attesa.Visible = True
                pbar.Start()
                rt.Enabled = False
                Mporte.SelectedIndex = 0
                Me.Cursor = Cursors.WaitCursor
                Panel3.Enabled = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Stops Timer1, closes the port and turns off the busy indicators, and also disables Mporte,
    ''' pind and writet.
    ''' </summary>
    Private Sub chiudiporte()
        Timer1.Stop()
        ComPort.Close()
        Panel3.Enabled = True
        connst.Image = My.Resources.cc01
        Mporte.Enabled = False
        pind.Enabled = False
        writet.Enabled = False
        attesa.Visible = False
        pbar.Stop()
        rt.Enabled = False
        Me.Cursor = Cursors.Arrow
    End Sub
    ''' <summary>
    ''' Same as chiudiporte but leaves Mporte, pind and writet unchanged.
    ''' </summary>
    Private Sub chiudiporte2()
        Timer1.Stop()
        Panel3.Enabled = True
        ComPort.Close()
        connst.Image = My.Resources.cc01
        attesa.Visible = False
        pbar.Stop()
        rt.Enabled = False
        Me.Cursor = Cursors.Arrow
    End Sub
    ''' <summary>
    ''' Same as chiudiporte without closing the port; checkcom calls it when the selected port is no
    ''' longer listed.
    ''' </summary>
    Private Sub chiudicom()
        Timer1.Stop()
        Panel3.Enabled = True
        connst.Image = My.Resources.cc01
        Mporte.Enabled = False
        pind.Enabled = False
        writet.Enabled = False
        attesa.Visible = False
        pbar.Stop()
        rt.Enabled = False
        Me.Cursor = Cursors.Arrow
    End Sub
    ''' <summary>
    ''' True when the selected port name is still among the system's port names.
    ''' </summary>
    Private Function checkporte() As Boolean
        Dim porta() As String
        Dim resp As Boolean = False
        porta = System.IO.Ports.SerialPort.GetPortNames()
        If porta.Count > 0 Then
            For h As Integer = 0 To porta.Length - 1
                If porta(h) = portacom.SelectedItem.ToString Then
                    resp = True
                End If
            Next
        End If
        Return resp
    End Function
    ''' <summary>
    ''' Opens ComPort with the selected name and rate, 8 data bits, even parity and one stop bit. An
    ''' open port is left as it is, so a changed baud list takes effect only after the port is
    ''' closed, which the Timer1 scan does before each retry.
    ''' </summary>
    Private Function checkcom() As Boolean
        If checkporte() Then
            Try
                If ComPort.IsOpen = False Then
                    ComPort.PortName = portacom.SelectedItem.ToString
                    ComPort.BaudRate = baudrate.SelectedItem.ToString
                    ComPort.StopBits = StopBits.One
                    ComPort.Parity = Parity.Even
                    ' This timeout bounds Timer2's ReadByte; when it expires the exception there
                    ' sends the read back to step 3.
                    ComPort.ReadTimeout = 3000
                    ComPort.DataBits = 8
                    ComPort.Handshake = Ports.Handshake.None
                    ComPort.ReceivedBytesThreshold = 35
                    ComPort.Open()
                    ComPort.DiscardInBuffer()
                    ComPort.DiscardNull = False
                End If
                Return True
            Catch ex As Exception
                Panel3.Enabled = True
                avvisoex(testip(53))
                Return False
            End Try

        Else
            chiudicom()
            avvisoex(testip(54))
            Return False
        End If
    End Function
    ''' <summary>
    ''' Moves the progress bar by 2 per tick and wraps from 100 to 0, a cycle of 50 ticks.
    ''' </summary>
    Private Sub pbar_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbar.Tick
        If bar1.Value = 100 Then
            pbar.Stop()
            bar1.Value = 0
            pbar.Start()
        Else
            bar1.Increment(2)
        End If
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ab1.ShowDialog()
    End Sub
    Private Sub rt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rt.Click
        test.ShowDialog()
    End Sub
    Private Sub tlettura1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    End Sub
    ''' <summary>
    ''' Reads one byte per tick into letturac at posizione. Byte 1 is the length L, so the frame
    ''' ends at index L + 5: four header bytes, L data bytes, checksum and end byte. For L = 0x25
    ''' (37) the end is index 42, a 43-byte frame.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try
            letturac(posizione) = ComPort.ReadByte()
            strg2 = strg2 & Hex(letturac(posizione)).PadLeft(2, "0") & " "
            ' Index 0 only advances, because the end test needs the length byte at index 1.
            If posizione > 0 Then
                If posizione = letturac(1) + 5 Then
                    Timer2.Stop()
                    ' Accepted only when both length bytes match, the control byte is 0x08 and the
                    ' checksum over bytes 4 to posizione − 2 agrees. Otherwise the request is
                    ' repeated from step 3.
                    If posizione > 3 And letturac(posizione - 1) = checksum1(letturac, 4, posizione - 2) And letturac(1) = letturac(2) And letturac(4) = 8 Then
                        addriga("Rx: " & strg2)
                        caricaconf2()
                        Me.Cursor = Cursors.Arrow
                        stoplettura = 0
                        Mporte.Enabled = True
                        pind.Enabled = True
                        writet.Enabled = True
                        attesa.Visible = False
                        pbar.Stop()
                        ComPort.DiscardInBuffer()
                        chiudiporte2()
                        contom.Text = testip(55)
                        ' Restores 500 ms, undoing the 1000 ms set in step 7.
                        Timer1.Interval = 500
                    Else
                        addriga("Rx: " & strg2)
                        Timer2.Stop()
                        attivita = 3
                        ComPort.DiscardInBuffer()
                        Timer1.Start()
                    End If
                Else
                    posizione = posizione + 1
                End If
            Else
                posizione = posizione + 1
            End If
        Catch ex As Exception
            ' A read timeout or any other error logs what arrived and resends from step 3, which
            ' counts toward that step's two-send limit.
            Timer2.Stop()
            addriga("Rx: " & strg2)
            attivita = 3
            Timer1.Start()
        End Try
    End Sub
    ''' <summary>
    ''' Button4, which ends the application, is enabled only while a log line is selected.
    ''' </summary>
    Private Sub ListBox1_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedValueChanged
        If ListBox1.SelectedItems.Count = 0 Then
            Button4.Enabled = False
        Else
            Button4.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Enables the two copy buttons only while log lines are selected.
    ''' </summary>
    Private Sub ListBox1_ValueMemberChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.ValueMemberChanged
        If ListBox1.SelectedIndices.Count = 0 Then
            copy1.Enabled = False
            copy2.Enabled = False
        Else
            copy1.Enabled = True
            copy2.Enabled = True
        End If
    End Sub


    Private Sub address_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles address.KeyPress

    End Sub
    ''' <summary>
    ''' Blocks reading, writing and baud change for addresses 251–253, and allows only the baud
    ''' change for 255. writet and ubr are enabled here only while the port is open.
    ''' </summary>
    Private Sub address_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles address.KeyUp
        If address.Value > 250 And address.Value < 254 Then
            contom.Enabled = False
            writet.Enabled = False
            ubr.Enabled = False
        Else
            contom.Enabled = True
            If ComPort.IsOpen Then
                writet.Enabled = True
                ubr.Enabled = True
            End If
        End If
        If address.Value = 255 Then
            contom.Enabled = False
            writet.Enabled = False
            ubr.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Same address rules as address_KeyUp, also covering writec and upa, which follow pind's state
    ''' outside the blocked range.
    ''' </summary>
    Private Sub address_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles address.ValueChanged
        ' Empty text is set to 0 before the checks.
        If address.Text = "" Then
            address.Value = 0
            address.Text = "0"
        End If
        If address.Value > 250 And address.Value < 254 Then
            contom.Enabled = False
            writet.Enabled = False
            writec.Enabled = False
            upa.Enabled = False
            ubr.Enabled = False
        Else
            If pind.Enabled = True Then
                writet.Enabled = True
                writec.Enabled = True
                upa.Enabled = True
            Else
                writet.Enabled = False
                writec.Enabled = False
                upa.Enabled = False
            End If
            contom.Enabled = True
            ubr.Enabled = True
        End If
        If address.Value = 255 Then
            contom.Enabled = False
            writet.Enabled = False
            writec.Enabled = False
            upa.Enabled = False
            ubr.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Keeps writet in step with pind, so chiudiporte disabling pind also disables writet.
    ''' </summary>
    Private Sub pind_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles pind.EnabledChanged
        If pind.Enabled = True Then
            writet.Enabled = True
        Else
            writet.Enabled = False
        End If
    End Sub
    Private Sub nbaudrate_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles nbaudrate.KeyDown
    End Sub
    Private Sub portacom_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles portacom.KeyDown
    End Sub
    Private Sub um1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles um1.KeyDown
    End Sub
    Private Sub baudrate_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles baudrate.KeyDown
    End Sub
    Private Sub um2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles um2.KeyDown
    End Sub
    ''' <summary>
    ''' Copies every log line, each followed by a newline.
    ''' </summary>
    Private Sub copy1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles copy1.Click
        Dim a As String = ""
        Dim o As Integer
        If ListBox1.Items.Count > 0 Then
            For o = 0 To ListBox1.Items.Count - 1
                a = a & ListBox1.Items(o).ToString & vbNewLine
            Next
            Clipboard.SetText(a)
        End If
    End Sub
    ''' <summary>
    ''' Clears the log and disables all three copy buttons until addriga adds a line.
    ''' </summary>
    Private Sub copy3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles copy3.Click
        ListBox1.Items.Clear()
        copy1.Enabled = False
        copy2.Enabled = False
        copy3.Enabled = False
    End Sub
    ''' <summary>
    ''' Reads the port names again and selects the first, whereas the constructor selects the last.
    ''' </summary>
    Private Sub rfrsh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rfrsh.Click
        portacom.Items.Clear()
        Dim porta() As String
        porta = System.IO.Ports.SerialPort.GetPortNames()
        For i As Integer = 0 To porta.Length - 1
            portacom.Items.Add(porta(i))
        Next
        If portacom.Items.Count > 0 Then
            portacom.SelectedIndex = 0
        End If
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        struttura.ShowDialog()
    End Sub
    Private Sub Panel7_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel7.Paint

    End Sub
    ''' <summary>
    ''' Same checks and start as writet, except that onlyconf 1 makes caricamsgb send 255 in place
    ''' of indp1's value.
    ''' </summary>
    Private Sub writec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles writec.Click
        onlyconf = 1
        Dim uscita As Integer = 1
        If address.Text = "" Then
            avvisoex(testip(43))
            uscita = 0
        End If
        If indp1.Text = "" Then
            avvisoex(testip(44))
            uscita = 0
        End If
        If contatore1.Text = "" Then
            avvisoex(testip(45))
            uscita = 0
        End If
        If contatore2.Text = "" Then
            avvisoex(testip(46))
            uscita = 0
        End If
        If md1.Text = "" Or ms1.Text = "" Or md2.Text = "" Or ms2.Text = "" Then
            avvisoex(testip(47))
            uscita = 0
        End If
        If uscita = 1 Then
            Dim confermato As Integer = 0
            If checkcom() Then
                If dialogo(testip(33), testip(48)) Then
                    If address.Value = 254 Then
                        If dialogo(testip(49), testip(50)) Then
                            confermato = 1
                        End If
                    Else
                        confermato = 1
                    End If
                    If confermato = 1 Then
                        If address.Value = 255 Then
                            attivita = 7
                        Else
                            attivita = 5
                        End If
                        stoplettura = 0
                        bar1.Value = 0
                        attesa.Visible = True
                        pbar.Start()
                        Panel3.Enabled = False
                        Me.Cursor = Cursors.WaitCursor
                        Timer1.Start()
                    End If

                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds both unit lists for the selected index. Each row whose flag character at
    ''' SelectedIndex + 2 is '1' goes into both lists, and its list position is stored in column 4,
    ''' the link caricamsgb and caricaconf2 depend on.
    ''' </summary>
    Private Sub tlettura1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlettura1.SelectedIndexChanged
        um1.Items.Clear()
        um2.Items.Clear()
        For j = 0 To 33
            umisura(j, 4) = ""
        Next
        For j = 0 To 33
            If umisura(j, 3).Substring(tlettura1.SelectedIndex + 2, 1) = "1" Then
                um1.Items.Add(umisura(j, 1) & " " & umisura(j, 2))
                um2.Items.Add(umisura(j, 1) & " " & umisura(j, 2))
                umisura(j, 4) = (um1.Items.Count - 1).ToString
            End If
        Next
        ' The last row's all-ones flag string keeps both lists non-empty, so index 0 exists.
        um1.SelectedIndex = 0
        um2.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Starts the address change: onlyconf 2 makes step 9 send the 12-byte frame carrying indp1 as
    ''' the new address.
    ''' </summary>
    Private Sub upa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles upa.Click
        onlyconf = 2
        If address.Text = "" Then
            avvisoex(testip(43))
        Else
            If checkcom() Then
                Dim confermato As Integer = 0
                If dialogo(testip(33), testip(51)) Then
                    If address.Value = 254 Or address.Value = 255 Then
                        If dialogo(testip(33), testip(52)) Then
                            confermato = 1
                        End If
                    Else
                        confermato = 1
                    End If
                    If confermato = 1 Then
                        attivita = 9
                        Timer1.Start()
                        bar1.Value = 0
                        attesa.Visible = True
                        Panel3.Enabled = False
                        Me.Cursor = Cursors.WaitCursor
                        pbar.Start()
                        Panel3.Enabled = False
                    End If
                End If
            End If
        End If
    End Sub
End Class
