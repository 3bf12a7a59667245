' Sends a "FLIP" command through CommP2K with one of three codes and shows the outcome as button
' colours. Open sends "40", Closed sends "00", and the state query sends "80" and then reads
' HexOut. Each handler first resets both flip buttons to ButtonColorOrig, so only the latest click
' is coloured. The handlers share the form's AnsP2K status and HexOut fields.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.IO.Ports


Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

#Region "ButtonCLICK"

    Private Sub ButtonFLIPOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFLIPOpen.Click
        Try

            ButtonFLIPOpen.BackColor = ButtonColorOrig
            ButtonFLIPClosed.BackColor = ButtonColorOrig

            CommP2K("FLIP", AnsP2K, "40", "", True)
            ' Only TCSuccess_NoDataP2K counts as success; any other status paints the clicked
            ' button red.
            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then

                ButtonFLIPOpen.BackColor = ButtonColorGreen
            Else
                ButtonFLIPOpen.BackColor = ButtonColorRed
            End If


        Catch ex As Exception
            ' Any exception goes to ErrorHandler, leaving both buttons at their original colour.
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonFLIPClosed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFLIPClosed.Click
        Try

            ButtonFLIPOpen.BackColor = ButtonColorOrig
            ButtonFLIPClosed.BackColor = ButtonColorOrig

            CommP2K("FLIP", AnsP2K, "00", "", True)
            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then

                ButtonFLIPClosed.BackColor = ButtonColorGreen
            Else
                ButtonFLIPClosed.BackColor = ButtonColorRed
            End If


        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdGetFlipState_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGetFlipState.Click
        Try

            ButtonFLIPOpen.BackColor = ButtonColorOrig
            ButtonFLIPClosed.BackColor = ButtonColorOrig

            CommP2K("FLIP", AnsP2K, "80", HexOut, True)
            ' "00" lights Closed and "01" lights Open; any other reply leaves both buttons
            ' uncoloured, with no red shown.
            Select Case HexOut
                Case "00"
                    ButtonFLIPClosed.BackColor = ButtonColorGreen
                Case "01"
                    ButtonFLIPOpen.BackColor = ButtonColorGreen
            End Select
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

#End Region

End Class
