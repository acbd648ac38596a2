' Holds the program's shared state and helpers. The database helpers each build a Jet OLE DB
' connection to data\dati.mdb under the startup folder, run one SQL statement built by string
' concatenation, and copy the result into a local or a module field; on the normal path they close
' the connection before returning. caricacom fills the serial settings fields and caricalingua
' fills testip and pushes those texts onto the TelvaTec form. rbcd, bcd and znumero convert
' between decimal text, packed BCD and 8-bit binary text. Win32Serial sets up a COM port through
' kernel32 calls and a DCB structure, and reports failures on the console.
Imports System.Configuration
Imports System.Text
Imports System.IO
Imports System
Imports System.Data
Imports System.Runtime.InteropServices
Module Codevar
    ''' <summary>
    ''' One SerialPort instance shared by the whole program, created when the module is first used.
    ''' </summary>
    Public ComPort As New System.IO.Ports.SerialPort()
    ''' <summary>
    ''' porta, baud, prt and bst are set as text by caricacom from columns 1 to 4 of the connessione
    ''' row whose id is 100.
    ''' </summary>
    Public porta As String
    Public baud As String
    Public prt As String
    Public bst As String
    Private handler As System.IO.Ports.SerialErrorReceivedEventHandler
    ''' <summary>
    ''' The two byte buffers each hold 71 bytes, indexes 0 to 70.
    ''' </summary>
    Public letturab(70) As Byte
    Public letturac(70) As Byte
    ''' <summary>
    ''' 61 slots, indexes 0 to 60. caricalingua writes only indexes 0 to 56.
    ''' </summary>
    Public testip(60) As String
    Public Event ErrorReceived As System.IO.Ports.SerialErrorReceivedEventHandler

    ''' <summary>
    ''' Runs an action query and returns the rows affected. An error closes the connection and is
    ''' passed on to the caller.
    ''' </summary>
    Public Function eseguicommad(ByVal commando As String) As Integer
        Dim cString As String
        Dim mrecord As Integer
        ' The database file is always looked up relative to the executable's folder, not the
        ' current directory.
        Dim gfile As String = Application.StartupPath
        gfile = gfile + "\data\dati.mdb"
        Dim cn As OleDb.OleDbConnection
        cString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + gfile + ""
        cn = New OleDb.OleDbConnection(cString)
        Try
            cn.Open()
            Dim nquery As New OleDb.OleDbCommand(commando, cn)
            mrecord = nquery.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            ' Open itself may have thrown, so the connection is closed only if it really reached
            ' the Open state.
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            ' A bare Throw rethrows the same exception with its stack trace intact.
            Throw
        End Try
        Return mrecord
    End Function
    ''' <summary>
    ''' Columns 2 to 58 of the row fill testip(0) to testip(56), and the texts then go to the
    ''' TelvaTec controls. With no matching row the controls get whatever testip already held. With
    ''' several rows, the last one wins. A Null column gives an empty text.
    ''' </summary>
    Function caricalingua(ByVal idlingua As Integer) As Boolean
        Dim myDataReader As OleDb.OleDbDataReader
        Dim cString As String
        Dim gfile As String = Application.StartupPath
        gfile = gfile + "\data\dati.mdb"

        cString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + gfile + ""
        ' idlingua is an Integer, so its text is always a plain number inside the SQL.
        Dim cquery As String = "select  * from struttura where id=  " & idlingua.ToString & ""
        Dim objDB As New OleDb.OleDbConnection(cString)
        objDB.Open()
        Dim com As New OleDb.OleDbCommand(cquery, objDB)
        myDataReader = com.ExecuteReader()
        While myDataReader.Read()
            For i As Integer = 0 To 56
                ' Offset 2 skips the first two columns, so testip(0) gets column 2 and testip(56)
                ' gets column 58. The row needs at least 59 columns or GetValue throws.
                testip(i) = myDataReader.GetValue(i + 2).ToString
            Next
        End While
        myDataReader.Close()
        objDB.Close()
        TelvaTec.et1.Text = testip(0)
        TelvaTec.et2.Text = testip(1)
        TelvaTec.et3.Text = testip(2)
        TelvaTec.et4.Text = testip(3)
        TelvaTec.et5.Text = testip(4)
        TelvaTec.et6.Text = testip(5)
        TelvaTec.et7.Text = testip(6)
        TelvaTec.et8.Text = testip(7)
        TelvaTec.et9.Text = testip(8)
        TelvaTec.et10.Text = testip(9)
        TelvaTec.et11.Text = testip(10)
        TelvaTec.et12.Text = testip(11)
        TelvaTec.et13.Text = testip(12)
        TelvaTec.et14.Text = testip(13)
        TelvaTec.et15.Text = testip(14)
        TelvaTec.et16.Text = testip(15)
        TelvaTec.et17.Text = testip(16)
        TelvaTec.et18.Text = testip(17)
        TelvaTec.av2.Text = testip(18)
        TelvaTec.av1.Text = testip(19)
        TelvaTec.titolo1.Text = testip(20)
        TelvaTec.titolo2.Text = testip(21)
        TelvaTec.titolo3.Text = testip(22)
        TelvaTec.Mporte.TabPages.Item(0).Text = testip(23)
        TelvaTec.Mporte.TabPages.Item(1).Text = testip(24)
        TelvaTec.titolo4.Text = testip(25)
        TelvaTec.rfrsh.Text = testip(26)
        TelvaTec.contom.Text = testip(27)
        TelvaTec.writet.Text = testip(28)
        TelvaTec.ubr.Text = testip(29)
        ' ubr and upa both show testip(29).
        TelvaTec.upa.Text = testip(29)
        TelvaTec.copy1.Text = testip(30)
        TelvaTec.copy2.Text = testip(31)
        TelvaTec.copy3.Text = testip(32)

        ' testip(33) to testip(55) are loaded but no control gets them here.
        TelvaTec.writec.Text = testip(56)
        Return True
    End Function
    ''' <summary>
    ''' Returns the value in column position id of the datidefault table. id is a zero-based column
    ''' ordinal, not a key. With several rows the last row read wins, and with no rows the result is
    ''' 0.
    ''' </summary>
    Function leggidefault(ByVal id As Integer) As Integer
        Dim exId As Integer
        Dim myDataReader As OleDb.OleDbDataReader
        Dim gfile As String = Application.StartupPath
        gfile = gfile + "\data\dati.mdb"
        Dim cString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + gfile + ""
        Dim query As String = "select  * from datidefault"
        Dim objDB As New OleDb.OleDbConnection(cString)
        objDB.Open()
        Dim com As New OleDb.OleDbCommand(query, objDB)
        myDataReader = com.ExecuteReader()

        While myDataReader.Read()
            ' CInt on a Null column throws an InvalidCastException.
            exId = CInt(myDataReader.GetValue(id))

        End While
        myDataReader.Close()
        objDB.Close()

        Return exId

    End Function
    ''' <summary>
    ''' Counts rows of tabella through count(id). In SQL, count of a column skips Null values, and
    ''' passing "*" counts every row. id and tabella are pasted into the SQL as raw text, so callers
    ''' must pass valid column and table names.
    ''' </summary>
    Function contarec(ByVal id As String, ByVal tabella As String) As Integer
        Dim exId As Integer
        Dim myDataReader As OleDb.OleDbDataReader
        Dim gfile As String = Application.StartupPath
        gfile = gfile + "\data\dati.mdb"
        Dim cString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + gfile + ""
        Dim query As String = "select  count(" & id & ") from " & tabella & ""
        Dim objDB As New OleDb.OleDbConnection(cString)
        objDB.Open()
        Dim com As New OleDb.OleDbCommand(query, objDB)
        myDataReader = com.ExecuteReader()

        While myDataReader.Read()
            ' The count query returns one row, and its value goes through ToString before CInt.
            exId = CInt(myDataReader.GetValue(0).ToString)
        End While
        myDataReader.Close()
        objDB.Close()

        Return exId
    End Function
    ''' <summary>
    ''' On an empty table max gives Null, and the result is 0.
    ''' </summary>
    Function maxrec(ByVal id As String, ByVal tabella As String) As Integer
        Dim exId As Integer
        Dim myDataReader As OleDb.OleDbDataReader
        Dim gfile As String = Application.StartupPath
        gfile = gfile + "\data\dati.mdb"
        Dim cString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + gfile + ""
        Dim query As String = "select  max(" & id & ") from " & tabella & ""
        Dim objDB As New OleDb.OleDbConnection(cString)
        objDB.Open()
        Dim com As New OleDb.OleDbCommand(query, objDB)
        myDataReader = com.ExecuteReader()

        While myDataReader.Read()
            ' The Null check keeps exId at its default 0 when max has no value.
            If Not IsDBNull(myDataReader.GetValue(0)) Then exId = CInt(myDataReader.GetValue(0).ToString)
        End While
        myDataReader.Close()
        objDB.Close()

        Return exId
    End Function
    ''' <summary>
    ''' Works like contarec, but cond is added after "where" as raw SQL text, for example "stato =
    ''' 1". The result is the number of matching rows whose id column is not Null.
    ''' </summary>
    Function contarec2(ByVal id As String, ByVal tabella As String, ByVal cond As String) As Integer
        Dim exId As Integer
        Dim myDataReader As OleDb.OleDbDataReader
        Dim gfile As String = Application.StartupPath
        gfile = gfile + "\data\dati.mdb"
        Dim cString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + gfile + ""
        Dim query As String = "select  count(" & id & ") from " & tabella & " where " & cond & ""
        Dim objDB As New OleDb.OleDbConnection(cString)
        objDB.Open()
        Dim com As New OleDb.OleDbCommand(query, objDB)
        myDataReader = com.ExecuteReader()

        While myDataReader.Read()
            exId = CInt(myDataReader.GetValue(0).ToString)
        End While
        myDataReader.Close()
        objDB.Close()

        Return exId
    End Function
    Function caricacom() As Boolean
        Dim myDataReader As OleDb.OleDbDataReader
        Dim gfile As String = Application.StartupPath
        gfile = gfile + "\data\dati.mdb"
        ' This connection string also sets Persist Security Info=False, unlike the other helpers.
        Dim cString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & gfile & ";Persist Security Info=False"
        Dim query As String = "select  * from connessione where id =100"
        Dim objDB As New OleDb.OleDbConnection(cString)
        objDB.Open()
        Dim com As New OleDb.OleDbCommand(query, objDB)
        myDataReader = com.ExecuteReader()

        ' If no row has id 100, the four serial fields keep their old values, and the function
        ' still returns True.
        While myDataReader.Read()
            porta = myDataReader.GetValue(1).ToString
            baud = myDataReader.GetValue(2).ToString
            prt = myDataReader.GetValue(3).ToString
            bst = myDataReader.GetValue(4).ToString
        End While
        myDataReader.Close()
        objDB.Close()
        Return True
    End Function
    ''' <summary>
    ''' Reads the value of numero as a packed BCD byte and returns its two digits as decimal text.
    ''' For example "37" is 0010 0101 in binary, the nibbles give 2 and 5, and the result is "25".
    ''' Values below 10 just get a leading zero, so "5" gives "05". Only the low 8 bits count.
    ''' </summary>
    Function rbcd(ByVal numero As String) As String
        Dim strans As String = ""
        Dim n As Integer = CInt(numero)
        Dim k As Integer
        Dim s As Integer
        Dim m, mp As String
        Dim ss As BitArray
        If n < 10 Then Return "0" & numero
        ss = New BitArray(New Integer() {n})
        ' BitArray lists bits from least significant to most, so putting each bit in front builds
        ' an MSB-first 8-character string.
        For i As Integer = 0 To 7
            If ss.Item(i) = False Then
                strans = "0" & strans
            Else
                strans = "1" & strans
            End If
        Next
        ' Each nibble gets four leading zeros before it is parsed as binary. The result is at most
        ' 15, so Int16 parsing cannot overflow.
        m = "0000" & strans.Substring(0, 4)
        mp = "0000" & strans.Substring(4, 4)
        k = Convert.ToInt16(m, 2)
        s = Convert.ToInt16(mp, 2)
        m = k.ToString
        mp = s.ToString
        strans = m & mp
        Return strans
    End Function
    ''' <summary>
    ''' Returns the low 8 bits of numero as a binary string, most significant bit first. For example
    ''' 5 gives "00000101". Higher bits are dropped, so 261 gives "00000101" too.
    ''' </summary>
    Function znumero(ByVal numero As Integer) As String
        Dim k As String = ""
        Dim ss As BitArray = New BitArray(New Integer() {numero})
        For i As Integer = 0 To 7
            If ss.Item(i) = False Then
                k = "0" & k
            Else
                k = "1" & k
            End If
        Next
        Return k
    End Function
    ''' <summary>
    ''' Packs the first two decimal digits of numero into one BCD byte and returns that byte's
    ''' decimal value as text. For example "25" gives 0010 for the 2 and 0101 for the 5. That is
    ''' 00100101, so the result is "37". This is the reverse of rbcd.
    ''' </summary>
    Function bcd(ByVal numero As String) As String
        Dim n As Integer
        Dim strans As String = ""
        Dim k As Short
        ' The hex parse is used only for the threshold test: "05" parses to 5 and is returned
        ' unchanged, but "10" parses to 16 and is packed.
        n = Convert.ToInt16(numero, 16)
        If n < 10 Then Return numero
        ' CInt on each character needs it to be a decimal digit. Only its low nibble,
        ' strans.Substring(4, 4), is kept.
        Dim ss As BitArray = New BitArray(New Integer() {CInt(numero.Substring(0, 1))})
        For i As Integer = 0 To 7
            If ss.Item(i) = False Then
                strans = "0" & strans
            Else
                strans = "1" & strans
            End If
        Next
        Dim mp As String = strans.Substring(4, 4)
        strans = ""
        Dim ss1 As BitArray = New BitArray(New Integer() {CInt(numero.Substring(1, 1))})
        For i As Integer = 0 To 7
            If ss1.Item(i) = False Then
                strans = "0" & strans
            Else
                strans = "1" & strans
            End If
        Next
        Dim m As String = strans.Substring(4, 4)
        ' The first digit becomes the high nibble and the second the low one. Eight bits are at
        ' most 255, which fits in a Short.
        strans = mp + m
        k = Convert.ToInt16(strans, 2)
        strans = k.ToString
        Return strans
    End Function
    ''' <summary>
    ''' Shows messaggio modally over TelvaTec. Returns True only for OK; any other result gives
    ''' False.
    ''' </summary>
    Function dialogo(ByVal titolo As String, ByVal testo As String) As Boolean
        ' Setting Owner keeps the dialog above the main form and makes it belong to it.
        messaggio.Owner = TelvaTec
        messaggio.Text = titolo
        messaggio.Label1.Text = testo
        messaggio.ShowDialog()

        ' After ShowDialog returns, the form's DialogResult property holds the same result that
        ' ShowDialog returned.
        If messaggio.DialogResult = DialogResult.OK Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Shows the avviso form modally over TelvaTec with testo as its message, and blocks until it
    ''' is closed. No result is returned.
    ''' </summary>
    Public Sub avvisoex(ByVal testo As String)
        avviso.Label1.Text = testo
        avviso.Owner = TelvaTec
        avviso.ShowDialog()
    End Sub

End Module
''' <summary>
''' Exception type for serial port setup failures. confport throws it and catches it in its own
''' handler, which writes the message to the console.
''' </summary>
Friend Class CommException
    Inherits ApplicationException
    Public Sub New(ByVal Reason As String)
        MyBase.New(Reason)
    End Sub
End Class
''' <summary>
''' Win32 constants, P/Invoke declarations and structures used to set up a serial port by handle
''' instead of through SerialPort.
''' </summary>
Module Win32Serial
    ''' <summary>
    ''' The access flags are combined with Or into CreateFile's access mask. &amp;H80000000 still
    ''' fits an Integer as its sign bit.
    ''' </summary>
    Public Const GENERIC_READ As Integer = &H80000000
    Public Const GENERIC_WRITE As Integer = &H40000000
    Public Const OPEN_EXISTING As Integer = 3
    Public Const FILE_ATTRIBUTE_NORMAL As Integer = &H80
    Public Const NOPARITY As Integer = 0
    Public Const ONESTOPBIT As Integer = 0

    ''' <summary>
    ''' Opens the port with exclusive access (share mode 0) and only if it already exists. It reads
    ''' the current DCB, changes speed and framing, and writes the DCB back. The handle is closed in
    ''' Finally, so only the changed port settings remain after the call. Errors are printed to the
    ''' console, not rethrown.
    ''' </summary>
    Public Sub confport()
        Dim Succeeded As Boolean

        Dim handle As IntPtr

        ' DCB is a structure, so this local starts with every field zero.
        Dim dcbCommPort As DCB
        dcbCommPort.EofChar = 0
        dcbCommPort.XoffLimit = 1024
        dcbCommPort.XonLimit = 1024
        Try
            'Open the communications port for reading and writing
            handle = CreateFile("COM7", GENERIC_READ Or GENERIC_WRITE, 0, IntPtr.Zero, _
                                OPEN_EXISTING, FILE_ATTRIBUTE_NORMAL, IntPtr.Zero)
            'Was a valid handle to the port obtained?
            If handle.ToInt32() = -1 Then
                Throw New CommException("Unable to obtain a handle to the COM1 port")
            End If

            'Retrieve the current control settings, this will
            'fill the DCB structure
            Succeeded = GetCommState(handle, dcbCommPort)
            'Was the call successful?
            If Succeeded = False Then
                ' GetCommState fills the whole DCB from the driver, so fields not changed below
                ' keep the port's current values.
                Throw New CommException("Unable to retrieve the current control settings")
            End If

            'Alter the members of the structure so that
            'the control settings will be changed to 2400bps
            dcbCommPort.BaudRate = 2400 'set the baud rate
            dcbCommPort.ByteSize = 8  'set the byte size
            ' In Win32, parity value 2 means even parity, so the frame is 8 data bits, even parity
            ' and one stop bit.
            dcbCommPort.Parity = 2 'set the parity
            dcbCommPort.StopBits = ONESTOPBIT 'set the stopbits

            'Update the port by setting the control settings
            'to those in the DCB structure
            Try
                Succeeded = SetCommState(handle, dcbCommPort)
                'Was the call successful?
            Catch ex As Exception

            End Try
            If Succeeded = False Then
                Throw New CommException("Unable to reconfigure COM1")
            End If

        Catch ex As Exception
            'Tell the user what went wrong
            Console.WriteLine(ex.Message)
        Finally
            'Now close the handle
            Succeeded = CloseHandle(handle)
            If Succeeded = False Then
                Console.WriteLine("Unable to release handle to COM1")
            End If
        End Try

    End Sub


    ''' <summary>
    ''' Auto lets the runtime pick the ANSI or Unicode entry point and marshal the string to match.
    ''' A failed open returns INVALID_HANDLE_VALUE, which is -1.
    ''' </summary>
    Public Declare Auto Function CreateFile Lib "kernel32.dll" Alias "CreateFile" _
    (ByVal lpFileName As String, _
    ByVal dwDesiredAccess As Integer, _
    ByVal dwShareMode As Integer, _
    ByVal lpSecurityAttributes As IntPtr, _
    ByVal dwCreationDisposition As Integer, _
    ByVal dwFlagsAndAttributes As Integer, _
    ByVal hTemplateFile As IntPtr) As IntPtr

    Public Declare Auto Function GetCommState Lib "kernel32.dll" Alias "GetCommState" (ByVal nCid As IntPtr, ByRef lpDCB As DCB) As Boolean
    Public Declare Auto Function SetCommState Lib "kernel32.dll" Alias "SetCommState" (ByVal nCid As IntPtr, ByRef lpDCB As DCB) As Boolean
    ''' <summary>
    ''' GetCommTimeouts and SetCommTimeouts use the COMMTIMEOUTS structure below, passed ByRef so
    ''' the call can fill it or read it.
    ''' </summary>
    Public Declare Auto Function GetCommTimeouts Lib "kernel32.dll" Alias "GetCommTimeouts" (ByVal hFile As IntPtr, ByRef lpCommTimeouts As COMMTIMEOUTS) As Boolean
    Public Declare Auto Function SetCommTimeouts Lib "kernel32.dll" Alias "SetCommTimeouts" (ByVal hFile As IntPtr, ByRef lpCommTimeouts As COMMTIMEOUTS) As Boolean
    ''' <summary>
    ''' The byte array is passed as the data buffer. The count actually transferred comes back in
    ''' the ByRef argument, and a zero lpOverlapped means a blocking call.
    ''' </summary>
    Public Declare Auto Function WriteFile Lib "kernel32.dll" Alias "WriteFile" (ByVal hFile As IntPtr, ByVal lpBuffer() As Byte, ByVal nNumberOfBytesToWrite As Integer, ByRef lpNumberOfBytesWritten As Integer, ByVal lpOverlapped As IntPtr) As Boolean
    Public Declare Auto Function ReadFile Lib "kernel32.dll" Alias "ReadFile" (ByVal hFile As IntPtr, ByVal lpBuffer() As Byte, ByVal nNumberOfBytesToRead As Integer, ByRef lpNumberOfBytesRead As Integer, ByVal lpOverlapped As IntPtr) As Boolean
    Public Declare Auto Function CloseHandle Lib "kernel32.dll" Alias "CloseHandle" (ByVal hObject As IntPtr) As Boolean

    ''' <summary>
    ''' Sequential layout keeps the fields in the order of the Win32 COMMTIMEOUTS record, five
    ''' 32-bit millisecond values.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)> _
    Public Structure COMMTIMEOUTS
        Public ReadIntervalTimeout As Integer
        Public ReadTotalTimeoutMultiplier As Integer
        Public ReadTotalTimeoutConstant As Integer
        Public WriteTotalTimeoutMultiplier As Integer
        Public WriteTotalTimeoutConstant As Integer
    End Structure
    ''' <summary>
    ''' The field order and sizes must match the native DCB exactly, because the API reads and
    ''' writes it in place. fBitFields packs all the one-bit flags into one Integer.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)> _
    Public Structure DCB
        Public DCBlength As Integer
        Public BaudRate As Integer
        Public fBitFields As Integer
        Public wReserved As Short
        Public XonLimit As Short
        Public XoffLimit As Short
        Public ByteSize As Byte
        Public Parity As Byte
        Public StopBits As Byte
        Public XonChar As Byte
        Public XoffChar As Byte
        Public ErrorChar As Byte
        Public EofChar As Byte
        Public EvtChar As Byte
        Public wReserved1 As Short
    End Structure

End Module
