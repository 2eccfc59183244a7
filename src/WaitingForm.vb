' Checks a hardware lock and sets the shared Owzan flag that records whether use is allowed. Each
' form load raises the shared CLCounter, and on the eleventh load it clears Owzan and starts
' TimerCL. The tick handler connects to AxTiny1, then checks its error code, special ID and serial
' number. It reads a plan name and, when present, a startup date from the data partition, and uses
' the plan to decide Owzan.
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Public Class WaitingForm

    Dim tarikh As New TarikhShamsi
    Private Sub TimerCL_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerCL.Tick
        ' The timer turns itself off so the check runs once per start. Resetting CLCounter means
        ' another eleven loads are needed before the next check.
        TimerCL.Enabled = False
        CLCounter = 0
        If LockServerName <> "" Then
            AxTiny1.ServerIP = LockServerName
            AxTiny1.NetWorkINIT = True
            AxTiny1.UserPassWord = "YOUR_TINY_USER_PASSWORD"
            AxTiny1.ShowTinyInfo = True
        End If
        ' Sets Initialize when the error code is still nonzero, either after the network setup or
        ' when no server name was given.
        If AxTiny1.TinyErrCode <> 0 Then
            AxTiny1.Initialize = True
            AxTiny1.UserPassWord = "YOUR_TINY_USER_PASSWORD"
            AxTiny1.ShowTinyInfo = True
        End If
        ' On a nonzero error, a mismatched special ID or an empty serial number, the handler
        ' returns early and Owzan keeps its current value.
        If AxTiny1.TinyErrCode <> 0 Then
            Return
        Else
            If AxTiny1.SpecialID <> "YOUR_TINY_SPECIAL_ID" Then
                Return
            End If
            LockSerialNum = AxTiny1.SerialNumber.ToString.Trim
            If LockSerialNum.Length = 0 Then
                Return
            End If
            ' Mid is 1-based. Characters 1–6 hold the plan name, and characters 7–16 hold the
            ' startup date only when the partition is exactly 16 characters long.
            Dim NpKeyLenth As Byte = AxTiny1.DataPartition.Length
            If NpKeyLenth >= 6 Then
                SoftPlan = Mid(AxTiny1.DataPartition, 1, 6).ToString.Trim
            End If

            If NpKeyLenth = 16 Then
                SoftStartupDate = Mid(AxTiny1.DataPartition, 7, 10).ToString.Trim
            End If

            ' For these four plans, a partition of six or fewer characters gets the plan name plus
            ' TarikhRuz written back, so a later run can read a date from position 7.
            If (SoftPlan = "Baplan") Then
                If NpKeyLenth <= 6 Then
                    AxTiny1.DataPartition = "Baplan" & tarikh.TarikhRuz
                End If
                Owzan = True
            ElseIf (SoftPlan = "Stplan") Then
                If NpKeyLenth <= 6 Then
                    AxTiny1.DataPartition = "Stplan" & tarikh.TarikhRuz
                End If
                Owzan = True
            ElseIf (SoftPlan = "Adplan") Then
                If NpKeyLenth <= 6 Then
                    AxTiny1.DataPartition = "Adplan" & tarikh.TarikhRuz
                End If
                Owzan = True
            ElseIf (SoftPlan = "Geplan") Then
                If NpKeyLenth <= 6 Then
                    AxTiny1.DataPartition = "Geplan" & tarikh.TarikhRuz
                End If
                Owzan = True
            ElseIf (SoftPlan = "Teplan") Then
                ' The trial plan clears Owzan once Counter exceeds 25 or Timer exceeds 250.
                ' Otherwise Timer always increases, and Counter increases only when
                ' StarUpCheckLock is False. An unrecognised plan leaves Owzan unchanged.
                If AxTiny1.Counter > 25 Or AxTiny1.Timer > 250 Then
                    Owzan = False
                Else
                    If Not StarUpCheckLock Then
                        AxTiny1.Counter += 1
                    End If
                    AxTiny1.Timer += 1
                    Owzan = True
                End If
            End If
            AxTiny1.Initialize = False

        End If
    End Sub

    Private Sub WaitingForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The counter persists between loads, so the lock check starts only after more than ten
        ' loads.
        CLCounter += 1
        If CLCounter > 10 Then
            Owzan = False
            Me.TimerCL.Enabled = True
        End If
    End Sub

End Class
