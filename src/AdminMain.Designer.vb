<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AdminMain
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Guna2GradientButton3 = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.Guna2GradientButton2 = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.Guna2GradientButton1 = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.Guna2DataGridView1 = New Guna.UI2.WinForms.Guna2DataGridView()
        Me.Repair_By = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Vehicle_Name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Vehicle_No_Plate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Customer_Name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Material_Used = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Material_Cost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Profit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Repair_Cost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Engine_Damage = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Body_Damage = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Timestamp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Transaction_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.Guna2DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Guna2GradientButton3
        '
        Me.Guna2GradientButton3.Animated = True
        Me.Guna2GradientButton3.BorderColor = System.Drawing.Color.Transparent
        Me.Guna2GradientButton3.BorderRadius = 5
        Me.Guna2GradientButton3.CustomBorderColor = System.Drawing.Color.Black
        Me.Guna2GradientButton3.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2GradientButton3.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2GradientButton3.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2GradientButton3.DisabledState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2GradientButton3.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2GradientButton3.FillColor = System.Drawing.Color.DarkSlateGray
        Me.Guna2GradientButton3.FillColor2 = System.Drawing.Color.Olive
        Me.Guna2GradientButton3.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.Guna2GradientButton3.Font = New System.Drawing.Font("我", 9.0!)
        Me.Guna2GradientButton3.ForeColor = System.Drawing.Color.White
        Me.Guna2GradientButton3.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Guna2GradientButton3.Location = New System.Drawing.Point(393, 492)
        Me.Guna2GradientButton3.Name = "身"
        Me.Guna2GradientButton3.PressedColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Guna2GradientButton3.Size = New System.Drawing.Size(237, 42)
        Me.Guna2GradientButton3.TabIndex = 43
        Me.Guna2GradientButton3.Text = "见"
        '
        'Guna2GradientButton2
        '
        Me.Guna2GradientButton2.Animated = True
        Me.Guna2GradientButton2.BorderColor = System.Drawing.Color.Transparent
        Me.Guna2GradientButton2.BorderRadius = 5
        Me.Guna2GradientButton2.CustomBorderColor = System.Drawing.Color.Black
        Me.Guna2GradientButton2.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2GradientButton2.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2GradientButton2.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2GradientButton2.DisabledState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2GradientButton2.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2GradientButton2.FillColor = System.Drawing.Color.DarkSlateGray
        Me.Guna2GradientButton2.FillColor2 = System.Drawing.Color.Olive
        Me.Guna2GradientButton2.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.Guna2GradientButton2.Font = New System.Drawing.Font("我", 9.0!)
        Me.Guna2GradientButton2.ForeColor = System.Drawing.Color.White
        Me.Guna2GradientButton2.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Guna2GradientButton2.Location = New System.Drawing.Point(6, 492)
        Me.Guna2GradientButton2.Name = "舫"
        Me.Guna2GradientButton2.PressedColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Guna2GradientButton2.Size = New System.Drawing.Size(237, 42)
        Me.Guna2GradientButton2.TabIndex = 42
        Me.Guna2GradientButton2.Text = "多"
        '
        'Guna2GradientButton1
        '
        Me.Guna2GradientButton1.Animated = True
        Me.Guna2GradientButton1.BorderColor = System.Drawing.Color.Transparent
        Me.Guna2GradientButton1.BorderRadius = 5
        Me.Guna2GradientButton1.CustomBorderColor = System.Drawing.Color.Black
        Me.Guna2GradientButton1.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2GradientButton1.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2GradientButton1.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2GradientButton1.DisabledState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2GradientButton1.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2GradientButton1.FillColor = System.Drawing.Color.DarkSlateGray
        Me.Guna2GradientButton1.FillColor2 = System.Drawing.Color.Olive
        Me.Guna2GradientButton1.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.Guna2GradientButton1.Font = New System.Drawing.Font("我", 9.0!)
        Me.Guna2GradientButton1.ForeColor = System.Drawing.Color.White
        Me.Guna2GradientButton1.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Guna2GradientButton1.Location = New System.Drawing.Point(794, 492)
        Me.Guna2GradientButton1.Name = "虎"
        Me.Guna2GradientButton1.PressedColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Guna2GradientButton1.Size = New System.Drawing.Size(237, 42)
        Me.Guna2GradientButton1.TabIndex = 41
        Me.Guna2GradientButton1.Text = "叟"
        '
        'Guna2DataGridView1
        '
        Me.Guna2DataGridView1.AllowUserToAddRows = False
        Me.Guna2DataGridView1.AllowUserToDeleteRows = False
        Me.Guna2DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("我", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Guna2DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.DarkOliveGreen
        DataGridViewCellStyle2.Font = New System.Drawing.Font("我", 10.5!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(32, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Guna2DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Guna2DataGridView1.ColumnHeadersHeight = 45
        Me.Guna2DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.EnableResizing
        Me.Guna2DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Repair_By, Me.Vehicle_Name, Me.Vehicle_No_Plate, Me.Customer_Name, Me.Material_Used, Me.Material_Cost, Me.Profit, Me.Repair_Cost, Me.Engine_Damage, Me.Body_Damage, Me.Timestamp, Me.Transaction_ID})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("我", 10.5!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(94, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(94, Byte), Integer))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Guna2DataGridView1.DefaultCellStyle = DataGridViewCellStyle3
        Me.Guna2DataGridView1.GridColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Guna2DataGridView1.Location = New System.Drawing.Point(6, 47)
        Me.Guna2DataGridView1.Name = "苛"
        Me.Guna2DataGridView1.ReadOnly = True
        Me.Guna2DataGridView1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Guna2DataGridView1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("该", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Guna2DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.Guna2DataGridView1.RowHeadersVisible = False
        Me.Guna2DataGridView1.RowTemplate.Height = 21
        Me.Guna2DataGridView1.Size = New System.Drawing.Size(1025, 439)
        Me.Guna2DataGridView1.TabIndex = 40
        Me.Guna2DataGridView1.ThemeStyle.AlternatingRowsStyle.BackColor = System.Drawing.Color.White
        Me.Guna2DataGridView1.ThemeStyle.AlternatingRowsStyle.Font = New System.Drawing.Font("我", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2DataGridView1.ThemeStyle.AlternatingRowsStyle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Guna2DataGridView1.ThemeStyle.AlternatingRowsStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Guna2DataGridView1.ThemeStyle.AlternatingRowsStyle.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Guna2DataGridView1.ThemeStyle.BackColor = System.Drawing.Color.White
        Me.Guna2DataGridView1.ThemeStyle.GridColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Guna2DataGridView1.ThemeStyle.HeaderStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Guna2DataGridView1.ThemeStyle.HeaderStyle.BorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.Guna2DataGridView1.ThemeStyle.HeaderStyle.Font = New System.Drawing.Font("我", 10.5!)
        Me.Guna2DataGridView1.ThemeStyle.HeaderStyle.ForeColor = System.Drawing.Color.White
        Me.Guna2DataGridView1.ThemeStyle.HeaderStyle.HeaightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.EnableResizing
        Me.Guna2DataGridView1.ThemeStyle.HeaderStyle.Height = 45
        Me.Guna2DataGridView1.ThemeStyle.ReadOnly = True
        Me.Guna2DataGridView1.ThemeStyle.RowsStyle.BackColor = System.Drawing.Color.White
        Me.Guna2DataGridView1.ThemeStyle.RowsStyle.BorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.Guna2DataGridView1.ThemeStyle.RowsStyle.Font = New System.Drawing.Font("我", 10.5!)
        Me.Guna2DataGridView1.ThemeStyle.RowsStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Guna2DataGridView1.ThemeStyle.RowsStyle.Height = 21
        Me.Guna2DataGridView1.ThemeStyle.RowsStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Guna2DataGridView1.ThemeStyle.RowsStyle.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(94, Byte), Integer))
        '
        'Repair_By
        '
        Me.Repair_By.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Repair_By.FillWeight = 29.043!
        Me.Repair_By.HeaderText = "号"
        Me.Repair_By.Name = "号"
        Me.Repair_By.ReadOnly = True
        Me.Repair_By.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Repair_By.Width = 91
        '
        'Vehicle_Name
        '
        Me.Vehicle_Name.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Vehicle_Name.FillWeight = 38.19809!
        Me.Vehicle_Name.HeaderText = "矸"
        Me.Vehicle_Name.Name = "观"
        Me.Vehicle_Name.ReadOnly = True
        Me.Vehicle_Name.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Vehicle_Name.Width = 104
        '
        'Vehicle_No_Plate
        '
        Me.Vehicle_No_Plate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Vehicle_No_Plate.FillWeight = 18.23326!
        Me.Vehicle_No_Plate.HeaderText = "牯"
        Me.Vehicle_No_Plate.Name = "牪"
        Me.Vehicle_No_Plate.ReadOnly = True
        Me.Vehicle_No_Plate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Vehicle_No_Plate.Width = 99
        '
        'Customer_Name
        '
        Me.Customer_Name.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Customer_Name.FillWeight = 13.04317!
        Me.Customer_Name.HeaderText = "秫"
        Me.Customer_Name.Name = "经"
        Me.Customer_Name.ReadOnly = True
        Me.Customer_Name.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Customer_Name.Width = 68
        '
        'Material_Used
        '
        Me.Material_Used.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Material_Used.HeaderText = "牰"
        Me.Material_Used.Name = "牱"
        Me.Material_Used.ReadOnly = True
        Me.Material_Used.Width = 107
        '
        'Material_Cost
        '
        Me.Material_Cost.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Material_Cost.FillWeight = 18.23326!
        Me.Material_Cost.HeaderText = "犁"
        Me.Material_Cost.Name = "牅"
        Me.Material_Cost.ReadOnly = True
        Me.Material_Cost.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Material_Cost.Width = 104
        '
        'Profit
        '
        Me.Profit.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Profit.FillWeight = 18.23326!
        Me.Profit.HeaderText = "利"
        Me.Profit.Name = "利"
        Me.Profit.ReadOnly = True
        Me.Profit.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Profit.Width = 65
        '
        'Repair_Cost
        '
        Me.Repair_Cost.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Repair_Cost.FillWeight = 18.23326!
        Me.Repair_Cost.HeaderText = "犳"
        Me.Repair_Cost.Name = "犘"
        Me.Repair_Cost.ReadOnly = True
        Me.Repair_Cost.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Repair_Cost.Width = 94
        '
        'Engine_Damage
        '
        Me.Engine_Damage.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Engine_Damage.HeaderText = "犼"
        Me.Engine_Damage.Name = "犽"
        Me.Engine_Damage.ReadOnly = True
        Me.Engine_Damage.Width = 117
        '
        'Body_Damage
        '
        Me.Body_Damage.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Body_Damage.HeaderText = "犏"
        Me.Body_Damage.Name = "犑"
        Me.Body_Damage.ReadOnly = True
        Me.Body_Damage.Width = 108
        '
        'Timestamp
        '
        Me.Timestamp.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Timestamp.FillWeight = 18.23326!
        Me.Timestamp.HeaderText = "犤"
        Me.Timestamp.Name = "犤"
        Me.Timestamp.ReadOnly = True
        Me.Timestamp.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Timestamp.Width = 99
        '
        'Transaction_ID
        '
        Me.Transaction_ID.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Transaction_ID.FillWeight = 16.54153!
        Me.Transaction_ID.HeaderText = "犊"
        Me.Transaction_ID.Name = "犻"
        Me.Transaction_ID.ReadOnly = True
        Me.Transaction_ID.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Transaction_ID.Width = 109
        '
        'AdminMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ClientSize = New System.Drawing.Size(1036, 581)
        Me.Controls.Add(Me.Guna2GradientButton3)
        Me.Controls.Add(Me.Guna2GradientButton2)
        Me.Controls.Add(Me.Guna2GradientButton1)
        Me.Controls.Add(Me.Guna2DataGridView1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "米"
        Me.Text = "米"
        CType(Me.Guna2DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Guna2GradientButton3 As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Guna2GradientButton2 As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Guna2GradientButton1 As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Guna2DataGridView1 As Guna.UI2.WinForms.Guna2DataGridView
    Friend WithEvents Repair_By As DataGridViewTextBoxColumn
    Friend WithEvents Vehicle_Name As DataGridViewTextBoxColumn
    Friend WithEvents Vehicle_No_Plate As DataGridViewTextBoxColumn
    Friend WithEvents Customer_Name As DataGridViewTextBoxColumn
    Friend WithEvents Material_Used As DataGridViewTextBoxColumn
    Friend WithEvents Material_Cost As DataGridViewTextBoxColumn
    Friend WithEvents Profit As DataGridViewTextBoxColumn
    Friend WithEvents Repair_Cost As DataGridViewTextBoxColumn
    Friend WithEvents Engine_Damage As DataGridViewTextBoxColumn
    Friend WithEvents Body_Damage As DataGridViewTextBoxColumn
    Friend WithEvents Timestamp As DataGridViewTextBoxColumn
    Friend WithEvents Transaction_ID As DataGridViewTextBoxColumn
End Class
