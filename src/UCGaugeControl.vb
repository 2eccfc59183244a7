' Reads port and counter settings from the database on load, opens the serial port to a weighing
' indicator, and turns incoming bytes into the shared Weight value. DataReceived gathers bytes
' into 15-character frames, splits each frame on the start code and cuts the weight out at a fixed
' position. Timer1 shows that weight on the gauge and labels and raises a stored counter each time
' the weight climbs above a set threshold. Settings must load before PortOpen, which reads them.
Imports System
Imports System.IO.Ports

Public Class UCGaugeControl

    ''' <summary>
    ''' LimitedInputChar gathers bytes until a full frame is ready, and ReadPort holds the last
    ''' complete frame.
    ''' </summary>
    Dim ReadPort, InputChar, LimitedInputChar, FilteredInputChar As String
    Dim WeightFault As Boolean

    Dim WeightingCounter As Long
    Dim WeightingCounterSet As Long
    Dim CurID As Long

    Dim Output As New System.Data.Entity.Core.Objects.ObjectParameter("RetID", 0)
    ''' <summary>
    ''' Latch that lets one rise above the threshold count only once; it resets when the weight
    ''' falls below the threshold.
    ''' </summary>
    Dim WeightCounterSign As Boolean

    Dim IndicatorName, IndicatorID As String

    ''' <summary>
    ''' StartCode is the character code that separates segments, CountByte is the minimum segment
    ''' length, and StartWeightNumber (1-based, for Mid) and CountWeightNumber locate the weight
    ''' digits.
    ''' </summary>
    Dim StartCode, CountByte, StartWeightNumber, CountWeightNumber As Byte
    Private Sub UCGaugeControl_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loadCurrentIndicatorSeting()
        loadCurrentWeightCounter()
        PortOpen()

    End Sub

    Private Sub loadCurrentIndicatorSeting()
        Dim DB As New BasculedbEntities(EntityConnectionString)
        Dim Item As Tbl_PortSeting
        ' Only the first settings row is used.
        Item = DB.Tbl_PortSeting.FirstOrDefault()
        IndicatorID = Item.IDIndicator
        IndicatorName = Item.IndicatorName.Trim()
        IndicatorBaudRate = Item.IndicatorBaudRate
        IndicatorParity = Item.IndicatorParity.Trim()
        IndicatorDatabit = Item.IndicatorDatabit
        IndicatorStopBit = Item.IndicatorStopBit.Trim()
        Comport = Item.Comport.Trim()
        GateControlPort = Item.GateControlPort.Trim()
        StartCode = Item.StartCode
        CountByte = Item.NumberOfByte
        StartWeightNumber = Item.StartWeight
        CountWeightNumber = Item.NumberOfWeight
    End Sub

    Private Sub loadCurrentWeightCounter()
        Dim DB As New BasculedbEntities(EntityConnectionString)
        Dim Item As Tbl_SoftwareSeting
        Item = DB.Tbl_SoftwareSeting.FirstOrDefault
        CurID = Item.ID
        WeightingCounter = Item.WeightingCounter
        WeightingCounterSet = Item.WeightingCounterSet
    End Sub
    Private Sub PortOpen()
        Try

            If IndicatorSerialPort.IsOpen = False Then
                IndicatorSerialPort.BaudRate = IndicatorBaudRate
                ' Any other parity or stop-bit code leaves the port's existing setting unchanged.
                Select Case IndicatorParity
                    Case "N"
                        IndicatorSerialPort.Parity = System.IO.Ports.Parity.None
                    Case "E"
                        IndicatorSerialPort.Parity = System.IO.Ports.Parity.Even
                    Case "O"
                        IndicatorSerialPort.Parity = System.IO.Ports.Parity.Odd
                End Select

                IndicatorSerialPort.DataBits = IndicatorDatabit

                Select Case IndicatorStopBit
                    Case "1"
                        IndicatorSerialPort.StopBits = System.IO.Ports.StopBits.One
                    Case "1.5"
                        IndicatorSerialPort.StopBits = System.IO.Ports.StopBits.OnePointFive
                    Case "2"
                        IndicatorSerialPort.StopBits = System.IO.Ports.StopBits.Two
                End Select

                IndicatorSerialPort.PortName = Comport
                IndicatorSerialPort.Handshake = Handshake.None
                ' A threshold of 1 raises DataReceived per byte, matching the single ReadByte in
                ' that handler.
                IndicatorSerialPort.ReceivedBytesThreshold = 1
                IndicatorSerialPort.Open()
                ' Drops bytes received before opening so the first frame starts clean.
                IndicatorSerialPort.DiscardInBuffer()

            Else
                LblWeight.Text = "پورت سریال باز"
            End If
        Catch ex As Exception
            ' A failed open is only shown on the label, and no retry is made.
            LblWeight.Text = "خطای پورت سریال"
        End Try

    End Sub
    Private Sub IndicatorSerialPort_DataReceived(sender As Object, e As System.IO.Ports.SerialDataReceivedEventArgs) Handles IndicatorSerialPort.DataReceived
        InputChar = Chr(IndicatorSerialPort.ReadByte())
        LimitedInputChar = LimitedInputChar + InputChar
        ' Frames are fixed at 15 characters, and the buffer is cleared for the next one.
        If LimitedInputChar.Length >= 15 Then
            ReadPort = LimitedInputChar.ToString().Trim
            LimitedInputChar = ""
            ' For indicator ID 14 the frame is reversed before parsing.
            If CDbl(IndicatorID) = 14 Then
                ReadPort = StrReverse(ReadPort)
            End If
            Try
                Dim digit() As String = {""}
                Dim k As Byte = 0
                Dim TempStr As String = ReadPort
                digit = TempStr.Split(Chr(StartCode))
                For k = 0 To digit.Length - 1
                    ' Example: with StartWeightNumber 2 and CountWeightNumber 6, a segment
                    ' "+001250kg" gives Mid "001250" and Val 1250. A later qualifying segment
                    ' overwrites an earlier one.
                    If digit(k).Length >= CountByte Then 'Weight Extract
                        Weight = Val(Mid(digit(k), StartWeightNumber, CountWeightNumber))
                        WeightFault = False
                    End If

                Next
                ' Drops bytes that came in during parsing so the next frame begins fresh.
                IndicatorSerialPort.DiscardInBuffer()
            Catch ex As Exception
                WeightFault = True
            End Try
        End If
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim WeightValue As Single
        ' Example: 45000 shows 45 on the gauge, while anything above 100000 pins it at 100.
        If (Weight > 0) And (Weight <= 100000) Then   'NORMAL CONDITION
            WeightValue = Weight / 1000
        ElseIf Weight <= 0 Then
            WeightValue = 0
        Else
            WeightValue = 100
        End If

        GaugeControl.SetPointerValue("Pointer1", WeightValue)
        LblWeight.Text = Weight
        If Weight > 59000 Then
            LblWeightUnit.Text = "خارج از ظرفیت"
            LblWeightUnit.ForeColor = Color.Red
        Else
            LblWeightUnit.Text = "کیلوگرم"
            LblWeightUnit.ForeColor = Color.Green
        End If

        ' Example with threshold 500: 600 counts once and stays latched, and the next count needs
        ' a reading below 500 first. A reading exactly at 500 neither resets nor counts.
        If Val(LblWeight.Text) < WeightingCounterSet Then
            WeightCounterSign = False
        End If
        If Val(LblWeight.Text) > WeightingCounterSet And WeightCounterSign = False Then
            WeightCounterSign = True
            Try
                Using DBSS As New BasculedbEntities(EntityConnectionString)
                    ' The in-memory count rises before the stored procedure runs, so the value
                    ' sent already includes this crossing.
                    WeightingCounter += 1
                    DBSS.Update_WeightCounter_Tbl_SoftwareSeting(CurID, WeightingCounter, Output)
                    DBSS.SaveChanges()
                End Using
            Catch ex As Exception
                ' The count stays counted here and is stored with the next update that succeeds.
            End Try

        End If

    End Sub

End Class
