' Drives a serial-port reading form: one button opens or closes the chosen COM port with fixed
' settings and switches the controls between idle and reading states. AddItem appends a
' four-column row to the grid and restarts a countdown of the selected interval, which conta_Tick
' decrements once per tick. The field ctd holds the remaining seconds and is shared by those two
' methods. On load, the port list is filled from the ports present on the machine.
Imports System.IO.Ports

Public Class test
    Public ctd As Integer
    Private Sub contom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles contom.Click
        'Connessione/disconnessione alla seriale COM
        If ComPort.IsOpen = True Then 'Disconnessione
            Timer1.Stop()
            ComPort.Close()
            connst.Image = My.Resources.cc01
            pind.Enabled = False
            contom.Text = "Start readings"
            Button2.Enabled = True
            attesa.Visible = False
            pbar.Stop()
            baudrate.Enabled = True
        Else
            Try
                ComPort.PortName = portacom.SelectedItem.ToString                           'Seriale COM COM
                ' The selected text is converted implicitly to the integer baud rate.
                ComPort.BaudRate = baudrate.SelectedItem.ToString                           'baud rate
                ComPort.StopBits = IO.Ports.StopBits.One                                    'Stop Bit: 1
                ComPort.Parity = IO.Ports.Parity.Even                                       'Parity: EVEN
                ComPort.ReadTimeout = 7000                                                  'Timeout: 7 secondi
                ComPort.Handshake = IO.Ports.Handshake.None
                ComPort.ReceivedBytesThreshold = 35
                ComPort.Open()                                                              'Apre la comunicazione
                ' Discarding after Open drops any bytes left in the driver buffer, so a reading
                ' starts clean.
                ComPort.DiscardInBuffer()
                ComPort.DiscardNull = False
                connst.Image = My.Resources.cc1
                Timer1.Start()
                contom.Text = "Stop readings"
                Button2.Enabled = False
                bar1.Value = 0
                attesa.Visible = True
                pbar.Start()
                baudrate.Enabled = False
                plettura.Text = "Min.: " & "0" & "  Sec.: " & "0"
            Catch ex As Exception                                                            'In caso di errori nella connessione con la seriale
                avvisoex("Connection Errors to ComPort")                                    'visualizza alert
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Its signature matches AddItem, so an instance can point at that method.
    ''' </summary>
    Delegate Sub AddItemHandler(ByVal txt As String, ByVal tp As String, ByVal st As String, ByVal datalt As String)
    Public ddd As AddItemHandler
    Private Sub AddItem(ByVal idl As String, ByVal valuei As String, ByVal bdr As String, ByVal datalt As String)
        Dim newTextBoxCell As DataGridViewCell
        Dim newRow As New DataGridViewRow()
        newTextBoxCell = New DataGridViewTextBoxCell()
        newTextBoxCell.Value = idl
        newRow.Cells.Add(newTextBoxCell)

        newTextBoxCell = New DataGridViewTextBoxCell()
        newTextBoxCell.Value = valuei
        newRow.Cells.Add(newTextBoxCell)

        newTextBoxCell = New DataGridViewTextBoxCell()
        newTextBoxCell.Value = bdr
        newRow.Cells.Add(newTextBoxCell)
        newTextBoxCell = New DataGridViewTextBoxCell()
        newTextBoxCell.Value = datalt
        newRow.Cells.Add(newTextBoxCell)
        listbox2.Rows.Add(newRow)
        ' Moving the current cell to the new last row scrolls the grid to it.
        listbox2.CurrentCell = listbox2.Rows(listbox2.RowCount - 1).Cells(1)

        ' For example, an interval of 2 gives ctd = 120, shown as "Min.: 2  Sec.: 0".
        ctd = CInt(intervallol.SelectedItem) * 60
        plettura.Text = "Min.: " & Math.Truncate(ctd / 60).ToString & "  Sec.: " & (ctd - Math.Truncate(ctd / 60) * 60).ToString
        conta.Start()
    End Sub

    ''' <summary>
    ''' Turns a dd/mm/yyyy string into a sortable number, e.g. "24/11/2010" gives 20101124; empty
    ''' gives 0, and text shorter than 10 characters makes Substring throw.
    ''' </summary>
    Public Function rgd(ByVal ldata As String) As Integer
        Dim pdata As String
        If Len(ldata) <> 0 Then
            pdata = ldata.Substring(6, 4) & ldata.Substring(3, 2) & ldata.Substring(0, 2) 'converte la forma data gg/mm/yyyy in yyyymmdd example: 20101124
        Else
            Return 0
        End If
        Return CInt(pdata)
    End Function


    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' The components are released before the form closes.
        Timer1.Dispose()
        pbar.Dispose()
        conta.Dispose()
        ComPort.Dispose()
        Me.Close()
    End Sub

    Private Sub test_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        portacom.Items.Clear()


        Dim i As Integer

        Dim sPorts() As String = SerialPort.GetPortNames
        For i = 0 To sPorts.Length - 1
            portacom.Items.Add(sPorts(i))
        Next
        ' After the loop i equals the number of ports, so the last port is preselected; with none,
        ' i stays 0 and nothing is selected.
        If i > 0 Then
            portacom.SelectedIndex = i - 1
        End If


    End Sub

    Private Sub conta_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles conta.Tick
        ctd = ctd - 1
        ' With ctd = 119: 119/60 ≈ 1.983, minutes 1, and 0.983 × 60 rounds through CInt to 59
        ' seconds.
        plettura.Text = "Min.: " & Math.Truncate(ctd / 60).ToString & "  Sec.: " & CInt((ctd / 60 - Math.Truncate(ctd / 60)) * 60).ToString
        ' The countdown stops when it reaches zero, until AddItem restarts it.
        If ctd < 1 Then
            conta.Stop()
        End If
    End Sub


End Class
