Imports System.Data.OleDb
''' <summary>
''' State shared by the forms: the open connection and the last command, reader, adapter and
''' DataSet, the search field ticked in Frm_search, and the custom message box.
''' </summary>
Module Module1
    Public ol_cn As OleDbConnection
    Public ol_cm As OleDbCommand
    Public dr As OleDbDataReader
    Public ol_da As OleDbDataAdapter
    Public ds As DataSet
    Public search_field As Integer
    Public m110 As Boolean
    Public Msgbox_Custom_Result As Integer

    ''' <summary>
    ''' Shows Frm_Msgbox modally. buttons: 1 shows قبول alone, 2 adds انصراف. icon: 1 information,
    ''' 2 error, 3 question. Msgbox_Custom_Result is 1 after قبول and 0 otherwise.
    ''' </summary>
    Public Sub Msgbox_Custom(ByVal text As String, ByVal buttons As Integer, ByVal icon As Integer, ByVal title As String)
        Frm_Msgbox.Lbl_Msg.Text = text
        Frm_Msgbox.Text = title
        Frm_Msgbox.But_1.Visible = True
        Frm_Msgbox.But_2.Visible = (buttons = 2)
        Frm_Msgbox.PicBox_Info.Visible = (icon = 1)
        Frm_Msgbox.PicBox_Error.Visible = (icon = 2)
        Frm_Msgbox.PicBox_Question.Visible = (icon = 3)
        Frm_Msgbox.ShowDialog()
    End Sub

    ''' <summary>
    ''' Runs an insert on ol_cn whose ? placeholders take the boxes' texts in order.
    ''' </summary>
    Public Sub SaveRow(ByVal sql As String, ByVal ParamArray boxes As TextBox())
        ol_cm = New OleDbCommand(sql, ol_cn)
        For Each box As TextBox In boxes
            ol_cm.Parameters.AddWithValue("?", box.Text)
        Next
        ol_cm.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Runs a select on ol_cn for the record whose key is code and shows the columns after the
    ''' key in the boxes, in order. False when no record has that key.
    ''' </summary>
    Public Function FindRow(ByVal sql As String, ByVal code As String, ByVal ParamArray boxes As TextBox()) As Boolean
        ol_cm = New OleDbCommand(sql, ol_cn)
        ol_cm.Parameters.AddWithValue("?", code)
        dr = ol_cm.ExecuteReader
        If Not dr.HasRows Then dr.Close() : Return False
        dr.Read()
        For i As Integer = 0 To boxes.Length - 1
            boxes(i).Text = dr(i + 1).ToString()
        Next
        dr.Close()
        Return True
    End Function
End Module
