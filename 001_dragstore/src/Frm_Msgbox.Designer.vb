<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Msgbox
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Msgbox))
        Me.But_1 = New System.Windows.Forms.Button()
        Me.But_2 = New System.Windows.Forms.Button()
        Me.Lbl_Msg = New System.Windows.Forms.Label()
        Me.PicBox_Question = New System.Windows.Forms.PictureBox()
        Me.PicBox_Error = New System.Windows.Forms.PictureBox()
        Me.PicBox_Info = New System.Windows.Forms.PictureBox()
        CType(Me.PicBox_Question, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBox_Error, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBox_Info, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'But_1
        '
        Me.But_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.But_1.Location = New System.Drawing.Point(227, 77)
        Me.But_1.Name = "But_1"
        Me.But_1.Size = New System.Drawing.Size(59, 23)
        Me.But_1.TabIndex = 13
        Me.But_1.Text = "قبول"
        Me.But_1.UseVisualStyleBackColor = True
        Me.But_1.Visible = False
        '
        'But_2
        '
        Me.But_2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.But_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.But_2.Location = New System.Drawing.Point(150, 77)
        Me.But_2.Name = "But_2"
        Me.But_2.Size = New System.Drawing.Size(59, 23)
        Me.But_2.TabIndex = 14
        Me.But_2.Text = "انصراف"
        Me.But_2.UseVisualStyleBackColor = True
        Me.But_2.Visible = False
        '
        'Lbl_Msg
        '
        Me.Lbl_Msg.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Lbl_Msg.Location = New System.Drawing.Point(62, 10)
        Me.Lbl_Msg.Name = "Lbl_Msg"
        Me.Lbl_Msg.Size = New System.Drawing.Size(318, 47)
        Me.Lbl_Msg.TabIndex = 15
        Me.Lbl_Msg.Text = "پیغام"
        Me.Lbl_Msg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PicBox_Question
        '
        Me.PicBox_Question.Image = CType(resources.GetObject("PicBox_Question.Image"), System.Drawing.Image)
        Me.PicBox_Question.Location = New System.Drawing.Point(12, 12)
        Me.PicBox_Question.Name = "PicBox_Question"
        Me.PicBox_Question.Size = New System.Drawing.Size(44, 43)
        Me.PicBox_Question.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicBox_Question.TabIndex = 17
        Me.PicBox_Question.TabStop = False
        Me.PicBox_Question.Visible = False
        '
        'PicBox_Error
        '
        Me.PicBox_Error.Image = CType(resources.GetObject("PicBox_Error.Image"), System.Drawing.Image)
        Me.PicBox_Error.Location = New System.Drawing.Point(13, 11)
        Me.PicBox_Error.Name = "PicBox_Error"
        Me.PicBox_Error.Size = New System.Drawing.Size(44, 43)
        Me.PicBox_Error.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicBox_Error.TabIndex = 16
        Me.PicBox_Error.TabStop = False
        Me.PicBox_Error.Visible = False
        '
        'PicBox_Info
        '
        Me.PicBox_Info.Image = CType(resources.GetObject("PicBox_Info.Image"), System.Drawing.Image)
        Me.PicBox_Info.Location = New System.Drawing.Point(12, 12)
        Me.PicBox_Info.Name = "PicBox_Info"
        Me.PicBox_Info.Size = New System.Drawing.Size(44, 43)
        Me.PicBox_Info.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicBox_Info.TabIndex = 12
        Me.PicBox_Info.TabStop = False
        Me.PicBox_Info.Visible = False
        '
        'Frm_Msgbox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Info
        Me.ClientSize = New System.Drawing.Size(385, 113)
        Me.Controls.Add(Me.But_1)
        Me.Controls.Add(Me.But_2)
        Me.Controls.Add(Me.PicBox_Question)
        Me.Controls.Add(Me.PicBox_Error)
        Me.Controls.Add(Me.PicBox_Info)
        Me.Controls.Add(Me.Lbl_Msg)
        Me.Name = "Frm_Msgbox"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Frm_Msgbox"
        CType(Me.PicBox_Question, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBox_Error, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBox_Info, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents But_1 As System.Windows.Forms.Button
    Friend WithEvents But_2 As System.Windows.Forms.Button
    Friend WithEvents PicBox_Question As System.Windows.Forms.PictureBox
    Friend WithEvents PicBox_Error As System.Windows.Forms.PictureBox
    Friend WithEvents PicBox_Info As System.Windows.Forms.PictureBox
    Friend WithEvents Lbl_Msg As System.Windows.Forms.Label
End Class
