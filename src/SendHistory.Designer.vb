<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SendHistory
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SendHistory))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dataGridViewMessages = New System.Windows.Forms.DataGridView()
        Me.SecureMessagesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GetSecureMessages = New ValraRio.GetSecureMessages()
        Me.SecureMessagesTableAdapter = New ValraRio.GetSecureMessagesTableAdapters.SecureMessagesTableAdapter()
        Me.Message = New System.Windows.Forms.DataGridViewImageColumn()
        Me.ToEmailDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubjectDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateSentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ActiveDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ActiveImage = New System.Windows.Forms.DataGridViewImageColumn()
        Me.ReceivedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Received = New System.Windows.Forms.DataGridViewImageColumn()
        Me.SecureMessageID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dataGridViewMessages, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SecureMessagesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetSecureMessages, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(0, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(791, 56)
        Me.Panel1.TabIndex = 4
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.icon_trans
        Me.PictureBox1.Location = New System.Drawing.Point(-11, -28)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(122, 102)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Label1.Location = New System.Drawing.Point(535, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(253, 37)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Message History"
        '
        'dataGridViewMessages
        '
        Me.dataGridViewMessages.AllowUserToAddRows = False
        Me.dataGridViewMessages.AllowUserToDeleteRows = False
        Me.dataGridViewMessages.AllowUserToResizeColumns = False
        Me.dataGridViewMessages.AllowUserToResizeRows = False
        Me.dataGridViewMessages.AutoGenerateColumns = False
        Me.dataGridViewMessages.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dataGridViewMessages.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dataGridViewMessages.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.dataGridViewMessages.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dataGridViewMessages.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Message, Me.ToEmailDataGridViewTextBoxColumn, Me.SubjectDataGridViewTextBoxColumn, Me.DateSentDataGridViewTextBoxColumn, Me.ActiveDataGridViewTextBoxColumn, Me.ActiveImage, Me.ReceivedDataGridViewTextBoxColumn, Me.Received, Me.SecureMessageID, Me.DataGridViewTextBoxColumn1})
        Me.dataGridViewMessages.DataSource = Me.SecureMessagesBindingSource
        Me.dataGridViewMessages.Location = New System.Drawing.Point(-1, 49)
        Me.dataGridViewMessages.MultiSelect = False
        Me.dataGridViewMessages.Name = "dataGridViewMessages"
        Me.dataGridViewMessages.ReadOnly = True
        Me.dataGridViewMessages.RowHeadersVisible = False
        Me.dataGridViewMessages.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.dataGridViewMessages.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dataGridViewMessages.ShowEditingIcon = False
        Me.dataGridViewMessages.Size = New System.Drawing.Size(799, 251)
        Me.dataGridViewMessages.TabIndex = 5
        '
        'SecureMessagesBindingSource
        '
        Me.SecureMessagesBindingSource.DataMember = "SecureMessages"
        Me.SecureMessagesBindingSource.DataSource = Me.GetSecureMessages
        '
        'GetSecureMessages
        '
        Me.GetSecureMessages.DataSetName = "GetSecureMessages"
        Me.GetSecureMessages.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SecureMessagesTableAdapter
        '
        Me.SecureMessagesTableAdapter.ClearBeforeFill = True
        '
        'Message
        '
        Me.Message.FillWeight = 20.0!
        Me.Message.HeaderText = ""
        Me.Message.Image = My.Resources.mail
        Me.Message.Name = "Message"
        Me.Message.ReadOnly = True
        '
        'ToEmailDataGridViewTextBoxColumn
        '
        Me.ToEmailDataGridViewTextBoxColumn.DataPropertyName = "ToEmail"
        Me.ToEmailDataGridViewTextBoxColumn.FillWeight = 150.0!
        Me.ToEmailDataGridViewTextBoxColumn.HeaderText = "ToEmail"
        Me.ToEmailDataGridViewTextBoxColumn.Name = "ToEmailDataGridViewTextBoxColumn"
        Me.ToEmailDataGridViewTextBoxColumn.ReadOnly = True
        Me.ToEmailDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ToEmailDataGridViewTextBoxColumn.ToolTipText = "Test"
        '
        'SubjectDataGridViewTextBoxColumn
        '
        Me.SubjectDataGridViewTextBoxColumn.DataPropertyName = "Subject"
        Me.SubjectDataGridViewTextBoxColumn.FillWeight = 145.0!
        Me.SubjectDataGridViewTextBoxColumn.HeaderText = "Subject"
        Me.SubjectDataGridViewTextBoxColumn.Name = "SubjectDataGridViewTextBoxColumn"
        Me.SubjectDataGridViewTextBoxColumn.ReadOnly = True
        Me.SubjectDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DateSentDataGridViewTextBoxColumn
        '
        Me.DateSentDataGridViewTextBoxColumn.DataPropertyName = "DateSent"
        Me.DateSentDataGridViewTextBoxColumn.FillWeight = 50.0!
        Me.DateSentDataGridViewTextBoxColumn.HeaderText = "DateSent"
        Me.DateSentDataGridViewTextBoxColumn.Name = "DateSentDataGridViewTextBoxColumn"
        Me.DateSentDataGridViewTextBoxColumn.ReadOnly = True
        Me.DateSentDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ActiveDataGridViewTextBoxColumn
        '
        Me.ActiveDataGridViewTextBoxColumn.DataPropertyName = "Active"
        Me.ActiveDataGridViewTextBoxColumn.FillWeight = 35.0!
        Me.ActiveDataGridViewTextBoxColumn.HeaderText = "Active"
        Me.ActiveDataGridViewTextBoxColumn.Name = "ActiveDataGridViewTextBoxColumn"
        Me.ActiveDataGridViewTextBoxColumn.ReadOnly = True
        Me.ActiveDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ActiveDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ActiveDataGridViewTextBoxColumn.Visible = False
        '
        'ActiveImage
        '
        Me.ActiveImage.FillWeight = 30.0!
        Me.ActiveImage.HeaderText = "Active"
        Me.ActiveImage.Name = "ActiveImage"
        Me.ActiveImage.ReadOnly = True
        '
        'ReceivedDataGridViewTextBoxColumn
        '
        Me.ReceivedDataGridViewTextBoxColumn.DataPropertyName = "Received"
        Me.ReceivedDataGridViewTextBoxColumn.FillWeight = 35.0!
        Me.ReceivedDataGridViewTextBoxColumn.HeaderText = "Received"
        Me.ReceivedDataGridViewTextBoxColumn.Name = "ReceivedDataGridViewTextBoxColumn"
        Me.ReceivedDataGridViewTextBoxColumn.ReadOnly = True
        Me.ReceivedDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ReceivedDataGridViewTextBoxColumn.Visible = False
        '
        'Received
        '
        Me.Received.FillWeight = 35.0!
        Me.Received.HeaderText = "Received"
        Me.Received.Name = "Received"
        Me.Received.ReadOnly = True
        '
        'SecureMessageID
        '
        Me.SecureMessageID.DataPropertyName = "SecureMessageID"
        Me.SecureMessageID.HeaderText = "SecureMessageID"
        Me.SecureMessageID.Name = "SecureMessageID"
        Me.SecureMessageID.ReadOnly = True
        Me.SecureMessageID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SecureMessageID.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Message"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Message"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'SendHistory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(797, 298)
        Me.Controls.Add(Me.dataGridViewMessages)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SendHistory"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Send History"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dataGridViewMessages, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SecureMessagesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetSecureMessages, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dataGridViewMessages As System.Windows.Forms.DataGridView
    Friend WithEvents GetSecureMessages As ValraRio.GetSecureMessages
    Friend WithEvents SecureMessagesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SecureMessagesTableAdapter As ValraRio.GetSecureMessagesTableAdapters.SecureMessagesTableAdapter
    Friend WithEvents Message As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents ToEmailDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SubjectDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateSentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ActiveDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ActiveImage As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents ReceivedDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Received As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents SecureMessageID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
