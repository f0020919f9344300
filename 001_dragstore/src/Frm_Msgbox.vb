' A two-button dialog that leaves its answer in Msgbox_Custom_Result: 1 for But_1, and 0 for But_2
' or for closing without a button.
Option Strict Off
Option Explicit On
Public Class Frm_Msgbox
    Private Sub But_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_1.Click
        Msgbox_Custom_Result = 1
        Me.Close()
    End Sub

    Private Sub But_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_2.Click
        Msgbox_Custom_Result = 0
        Me.Close()
    End Sub

    Private Sub Frm_Msgbox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Reset on each load so that a dialog closed without either button reports 0 rather than a
        ' value left from an earlier showing.
        Msgbox_Custom_Result = 0
    End Sub

    Private Sub Lbl_Msg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbl_Msg.Click

    End Sub
End Class
