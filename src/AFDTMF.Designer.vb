<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AFDTMF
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
        Me.TextBoxID = New System.Windows.Forms.TextBox()
        Me.PTTONSend = New System.Windows.Forms.CheckBox()
        Me.PTToffSend = New System.Windows.Forms.CheckBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.DGV = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BNDefault = New System.Windows.Forms.Button()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBoxID
        '
        Me.TextBoxID.Location = New System.Drawing.Point(12, 12)
        Me.TextBoxID.MaxLength = 5
        Me.TextBoxID.Name = "TextBoxID"
        Me.TextBoxID.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxID.TabIndex = 0
        '
        'PTTONSend
        '
        Me.PTTONSend.AutoSize = True
        Me.PTTONSend.Location = New System.Drawing.Point(130, 14)
        Me.PTTONSend.Name = "PTTONSend"
        Me.PTTONSend.TabIndex = 1
        Me.PTTONSend.Text = "PTT ON send"
        '
        'PTToffSend
        '
        Me.PTToffSend.AutoSize = True
        Me.PTToffSend.Location = New System.Drawing.Point(250, 14)
        Me.PTToffSend.Name = "PTToffSend"
        Me.PTToffSend.TabIndex = 2
        Me.PTToffSend.Text = "PTT OFF send"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Items.AddRange(New Object() {"50", "100", "150", "200", "250", "300", "350", "400", "450", "500"})
        Me.ComboBox1.Location = New System.Drawing.Point(12, 42)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(100, 21)
        Me.ComboBox1.TabIndex = 3
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Items.AddRange(New Object() {"50", "100", "150", "200", "250", "300", "350", "400", "450", "500"})
        Me.ComboBox2.Location = New System.Drawing.Point(130, 42)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(100, 21)
        Me.ComboBox2.TabIndex = 4
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        Me.DGV.Location = New System.Drawing.Point(12, 75)
        Me.DGV.Name = "DGV"
        Me.DGV.Size = New System.Drawing.Size(360, 350)
        Me.DGV.TabIndex = 5
        '
        'Column1
        '
        Me.Column1.HeaderText = "No."
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 50
        '
        'Column2
        '
        Me.Column2.HeaderText = "Code"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 150
        '
        'BNDefault
        '
        Me.BNDefault.Location = New System.Drawing.Point(297, 435)
        Me.BNDefault.Name = "BNDefault"
        Me.BNDefault.Size = New System.Drawing.Size(75, 23)
        Me.BNDefault.TabIndex = 6
        Me.BNDefault.Text = "Default"
        '
        'AFDTMF
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 470)
        Me.ControlBox = False
        Me.Text = "DTMF"
        Me.Controls.Add(Me.TextBoxID)
        Me.Controls.Add(Me.PTTONSend)
        Me.Controls.Add(Me.PTToffSend)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.DGV)
        Me.Controls.Add(Me.BNDefault)
        Me.Name = "AFDTMF"
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBoxID As System.Windows.Forms.TextBox
    Friend WithEvents PTTONSend As System.Windows.Forms.CheckBox
    Friend WithEvents PTToffSend As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents DGV As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BNDefault As System.Windows.Forms.Button
End Class
