' Lets the user pick one column of the drags table, type a prefix and load the matching rows into
' Frm_New's DataGridView1. The four check boxes act as a one-of-four selector: each CheckedChanged
' handler unticks the others, enables only its own text box and records its index in the shared
' search_field, which Button6_Click then reads to choose the column. Frm_search_Load must run
' before any search because it opens the shared connection ol_cn that every command uses. The
' command, reader, adapter and dataset also live in shared variables, so each search replaces the
' previous ones.
Imports System.Data.OleDb
Public Class Frm_search

    ''' <summary>
    ''' Each case first runs the query through a reader only to test for rows. When there are some,
    ''' it builds a fresh command with the same pattern, fills a new DataSet through an adapter and
    ''' binds its drags table to Frm_New's grid. With no matches the grid keeps its previous source.
    ''' The pattern is the box text followed by %, so typing asp finds every value that starts with
    ''' asp.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        ' search_field holds the index of the last box ticked or unticked: 0 name, 1 quantity, 2
        ' price, 3 maker.
        Select Case search_field
            Case 0
                ol_cm = New OleDbCommand(" select * from drags where  namedrag like ? ", ol_cn)
                ol_cm.Parameters.AddWithValue("?", TextBox0.Text & "%")
                dr = ol_cm.ExecuteReader
                If dr.HasRows = True Then
                    dr.Read()
                    ' The reader only answered whether rows exist, so the adapter runs the query
                    ' again here to fetch the full result.
                    ol_cm = New OleDbCommand(" select * from drags where namedrag like  ? ", ol_cn)
                    ol_cm.Parameters.AddWithValue("?", TextBox0.Text & "%")
                    ol_da = New OleDbDataAdapter(ol_cm)
                    ds = New DataSet
                    ol_da.Fill(ds, "drags")
                    Frm_New.DataGridView1.DataSource = ds.Tables("drags")
                End If
            Case 1
                ol_cm = New OleDbCommand(" select * from drags where  mojudy like ? ", ol_cn)
                ol_cm.Parameters.AddWithValue("?", TextBox1.Text & "%")
                dr = ol_cm.ExecuteReader
                If dr.HasRows = True Then
                    dr.Read()
                    ol_cm = New OleDbCommand(" select * from drags where mojudy like  ? ", ol_cn)
                    ol_cm.Parameters.AddWithValue("?", TextBox1.Text & "%")
                    ol_da = New OleDbDataAdapter(ol_cm)
                    ds = New DataSet
                    ol_da.Fill(ds, "drags")
                    Frm_New.DataGridView1.DataSource = ds.Tables("drags")
                End If

            Case 2
                ol_cm = New OleDbCommand(" select * from drags where  price like ? ", ol_cn)
                ol_cm.Parameters.AddWithValue("?", TextBox2.Text & "%")
                dr = ol_cm.ExecuteReader
                If dr.HasRows = True Then
                    dr.Read()
                    ol_cm = New OleDbCommand(" select * from drags where price like  ? ", ol_cn)
                    ol_cm.Parameters.AddWithValue("?", TextBox2.Text & "%")
                    ol_da = New OleDbDataAdapter(ol_cm)
                    ds = New DataSet
                    ol_da.Fill(ds, "drags")
                    Frm_New.DataGridView1.DataSource = ds.Tables("drags")
                End If
            Case 3
                ol_cm = New OleDbCommand(" select * from drags where  company like ? ", ol_cn)
                ol_cm.Parameters.AddWithValue("?", TextBox3.Text & "%")
                dr = ol_cm.ExecuteReader
                If dr.HasRows = True Then
                    dr.Read()
                    ol_cm = New OleDbCommand(" select * from drags where company like  ? ", ol_cn)
                    ol_cm.Parameters.AddWithValue("?", TextBox3.Text & "%")
                    ol_da = New OleDbDataAdapter(ol_cm)
                    ds = New DataSet
                    ol_da.Fill(ds, "drags")
                    Frm_New.DataGridView1.DataSource = ds.Tables("drags")
                End If
        End Select
        ' Closed after the Select so that the reader opened by whichever case ran is released,
        ' whether or not it found rows.
        dr.Close()
        ' Closing a modal dialog only hides it and keeps this instance; unlike Hide, it also lets
        ' Mono enable again the windows that ShowDialog disabled.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Ticking makes this box the only active criterion. Its text box becomes the only enabled one,
    ''' and search_field becomes 0.
    ''' </summary>
    Private Sub CheckBox0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox0.CheckedChanged
        If CheckBox0.Checked = True Then
            TextBox0.Enabled = True
            TextBox1.Enabled = False
            TextBox2.Enabled = False
            TextBox3.Enabled = False
            ' Unticking a ticked box raises its CheckedChanged, whose else branch disables Button6
            ' and sets search_field to its own index. These lines must therefore run before
            ' search_field and Button6 are set below. Only one box stays ticked.
            CheckBox1.CheckState = CheckState.Unchecked
            CheckBox2.CheckState = CheckState.Unchecked
            CheckBox3.CheckState = CheckState.Unchecked
            search_field = 0
            Button6.Enabled = True
            TextBox0.Focus()
        Else
            ' search_field still names this box, and the disabled Button6 is what stops a search
            ' with nothing ticked.
            search_field = 0
            Button6.Enabled = False
            TextBox0.Enabled = False
            ' Setting a state that is already unchecked raises no further CheckedChanged, so this
            ' line does not recurse.
            CheckBox0.CheckState = CheckState.Unchecked
        End If
    End Sub
    ''' <summary>
    ''' Unlike CheckBox0, this handler enables TextBox1 only after unticking the others. Their else
    ''' branches touch only their own text boxes, so TextBox1 still ends up enabled, and
    ''' search_field and Button6 are set after those branches have run.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            TextBox0.Enabled = False
            TextBox2.Enabled = False
            TextBox3.Enabled = False
            CheckBox0.CheckState = CheckState.Unchecked
            CheckBox2.CheckState = CheckState.Unchecked
            CheckBox3.CheckState = CheckState.Unchecked
            TextBox1.Enabled = True
            search_field = 1
            Button6.Enabled = True
            TextBox1.Focus()
        Else
            Button6.Enabled = False
            search_field = 1
            TextBox1.Enabled = False
            CheckBox1.CheckState = CheckState.Unchecked
        End If
    End Sub
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            TextBox0.Enabled = False
            TextBox1.Enabled = False
            TextBox3.Enabled = False
            CheckBox0.CheckState = CheckState.Unchecked
            CheckBox1.CheckState = CheckState.Unchecked
            CheckBox3.CheckState = CheckState.Unchecked
            TextBox2.Enabled = True
            search_field = 2
            Button6.Enabled = True
            TextBox2.Focus()
        Else
            Button6.Enabled = False
            search_field = 2
            TextBox2.Enabled = False
            CheckBox2.CheckState = CheckState.Unchecked
        End If
    End Sub
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            TextBox0.Enabled = False
            TextBox1.Enabled = False
            TextBox2.Enabled = False
            CheckBox0.CheckState = CheckState.Unchecked
            CheckBox1.CheckState = CheckState.Unchecked
            CheckBox2.CheckState = CheckState.Unchecked
            TextBox3.Enabled = True
            search_field = 3
            Button6.Enabled = True
            TextBox3.Focus()
        Else
            Button6.Enabled = False
            search_field = 3
            TextBox3.Enabled = False
            CheckBox3.CheckState = CheckState.Unchecked
        End If
    End Sub
    ''' <summary>
    ''' Every box is reset to unticked and every text box to empty and disabled, so a search can
    ''' start only once a box is ticked. Unticking a box that is already unticked raises no event
    ''' here. The connection opened below stays open for Button6_Click, and |DataDirectory| resolves
    ''' to the application's data directory, with db1.mdb inside it.
    ''' </summary>
    Private Sub Frm_search_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CheckBox0.CheckState = CheckState.Unchecked
        CheckBox1.CheckState = CheckState.Unchecked
        CheckBox2.CheckState = CheckState.Unchecked
        CheckBox3.CheckState = CheckState.Unchecked

        TextBox0.Text = ""
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""

        ol_cn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\db1.mdb")
        ol_cn.Open()

        TextBox0.Enabled = False
        TextBox1.Enabled = False
        TextBox2.Enabled = False
        TextBox3.Enabled = False

    End Sub

    ''' <summary>
    ''' Blocks digits and punctuation in the name box by marking those keys handled. Letters, spaces
    ''' and control keys such as Backspace still reach the box.
    ''' </summary>
    Private Sub TextBox0_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox0.KeyPress
        If Char.IsNumber(e.KeyChar) Then
            e.Handled = True
        End If
        If Char.IsPunctuation(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' The maker box gets the same filter, while the quantity and price boxes accept any key.
    ''' </summary>
    Private Sub TextBox3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox3.KeyPress
        If Char.IsNumber(e.KeyChar) Then
            e.Handled = True
        End If
        If Char.IsPunctuation(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub
End Class
