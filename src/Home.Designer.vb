<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Home
    Inherits MetroFramework.Forms.MetroForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Home))
        Me.cmd_Convert = New MetroFramework.Controls.MetroButton
        Me.txt_TableName = New MetroFramework.Controls.MetroTextBox
        Me.MetroLabel1 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel2 = New MetroFramework.Controls.MetroLabel
        Me.comb_QueryType = New MetroFramework.Controls.MetroComboBox
        Me.txt_SQL = New System.Windows.Forms.TextBox
        Me.txt_VBA = New System.Windows.Forms.TextBox
        Me.MetroLabel3 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel4 = New MetroFramework.Controls.MetroLabel
        Me.list_RemoveColumn = New System.Windows.Forms.ListBox
        Me.MetroLabel5 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel6 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel7 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel8 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel9 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel10 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel11 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel12 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel13 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel14 = New MetroFramework.Controls.MetroLabel
        Me.SuspendLayout()
        '
        'cmd_Convert
        '
        Me.cmd_Convert.FontSize = MetroFramework.MetroButtonSize.Medium
        Me.cmd_Convert.FontWeight = MetroFramework.MetroButtonWeight.Regular
        Me.cmd_Convert.Highlight = True
        Me.cmd_Convert.Location = New System.Drawing.Point(23, 348)
        Me.cmd_Convert.Name = "cmd_Convert"
        Me.cmd_Convert.Size = New System.Drawing.Size(124, 38)
        Me.cmd_Convert.Style = MetroFramework.MetroColorStyle.Blue
        Me.cmd_Convert.TabIndex = 3
        Me.cmd_Convert.Text = "Convert"
        Me.cmd_Convert.UseCustomBackColor = True
        Me.cmd_Convert.UseCustomForeColor = True
        Me.cmd_Convert.UseSelectable = True
        Me.cmd_Convert.UseStyleColors = True
        '
        'txt_TableName
        '
        '
        '
        '
        Me.txt_TableName.CustomButton.Image = Nothing
        Me.txt_TableName.CustomButton.Location = New System.Drawing.Point(192, 1)
        Me.txt_TableName.CustomButton.Name = ""
        Me.txt_TableName.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.txt_TableName.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.txt_TableName.CustomButton.TabIndex = 1
        Me.txt_TableName.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txt_TableName.CustomButton.UseSelectable = True
        Me.txt_TableName.CustomButton.Visible = False
        Me.txt_TableName.Lines = New String(-1) {}
        Me.txt_TableName.Location = New System.Drawing.Point(23, 107)
        Me.txt_TableName.MaxLength = 32767
        Me.txt_TableName.Name = "txt_TableName"
        Me.txt_TableName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txt_TableName.ReadOnly = True
        Me.txt_TableName.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txt_TableName.SelectedText = ""
        Me.txt_TableName.SelectionLength = 0
        Me.txt_TableName.SelectionStart = 0
        Me.txt_TableName.ShortcutsEnabled = True
        Me.txt_TableName.Size = New System.Drawing.Size(214, 23)
        Me.txt_TableName.Style = MetroFramework.MetroColorStyle.Lime
        Me.txt_TableName.TabIndex = 2
        Me.txt_TableName.UseCustomBackColor = True
        Me.txt_TableName.UseCustomForeColor = True
        Me.txt_TableName.UseSelectable = True
        Me.txt_TableName.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.txt_TableName.WaterMarkFont = New System.Drawing.Font("Droid Sans Arabic", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MetroLabel1
        '
        Me.MetroLabel1.AutoSize = True
        Me.MetroLabel1.Location = New System.Drawing.Point(23, 85)
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Size = New System.Drawing.Size(90, 19)
        Me.MetroLabel1.TabIndex = 3
        Me.MetroLabel1.Text = "Table Name:"
        '
        'MetroLabel2
        '
        Me.MetroLabel2.AutoSize = True
        Me.MetroLabel2.Location = New System.Drawing.Point(23, 145)
        Me.MetroLabel2.Name = "MetroLabel2"
        Me.MetroLabel2.Size = New System.Drawing.Size(88, 19)
        Me.MetroLabel2.TabIndex = 4
        Me.MetroLabel2.Text = "Query Type:"
        '
        'comb_QueryType
        '
        Me.comb_QueryType.FormattingEnabled = True
        Me.comb_QueryType.ItemHeight = 23
        Me.comb_QueryType.Items.AddRange(New Object() {"Insert", "Update"})
        Me.comb_QueryType.Location = New System.Drawing.Point(23, 167)
        Me.comb_QueryType.Name = "comb_QueryType"
        Me.comb_QueryType.Size = New System.Drawing.Size(214, 29)
        Me.comb_QueryType.Style = MetroFramework.MetroColorStyle.Lime
        Me.comb_QueryType.TabIndex = 1
        Me.comb_QueryType.UseCustomBackColor = True
        Me.comb_QueryType.UseCustomForeColor = True
        Me.comb_QueryType.UseSelectable = True
        '
        'txt_SQL
        '
        Me.txt_SQL.Location = New System.Drawing.Point(254, 107)
        Me.txt_SQL.Multiline = True
        Me.txt_SQL.Name = "txt_SQL"
        Me.txt_SQL.Size = New System.Drawing.Size(403, 279)
        Me.txt_SQL.TabIndex = 0
        '
        'txt_VBA
        '
        Me.txt_VBA.BackColor = System.Drawing.Color.White
        Me.txt_VBA.Location = New System.Drawing.Point(676, 107)
        Me.txt_VBA.Multiline = True
        Me.txt_VBA.Name = "txt_VBA"
        Me.txt_VBA.ReadOnly = True
        Me.txt_VBA.Size = New System.Drawing.Size(403, 277)
        Me.txt_VBA.TabIndex = 7
        '
        'MetroLabel3
        '
        Me.MetroLabel3.AutoSize = True
        Me.MetroLabel3.Location = New System.Drawing.Point(254, 85)
        Me.MetroLabel3.Name = "MetroLabel3"
        Me.MetroLabel3.Size = New System.Drawing.Size(41, 19)
        Me.MetroLabel3.TabIndex = 8
        Me.MetroLabel3.Text = "SQL:"
        '
        'MetroLabel4
        '
        Me.MetroLabel4.AutoSize = True
        Me.MetroLabel4.Location = New System.Drawing.Point(676, 85)
        Me.MetroLabel4.Name = "MetroLabel4"
        Me.MetroLabel4.Size = New System.Drawing.Size(40, 19)
        Me.MetroLabel4.TabIndex = 9
        Me.MetroLabel4.Text = "VBA:"
        '
        'list_RemoveColumn
        '
        Me.list_RemoveColumn.FormattingEnabled = True
        Me.list_RemoveColumn.Location = New System.Drawing.Point(1085, 107)
        Me.list_RemoveColumn.Name = "list_RemoveColumn"
        Me.list_RemoveColumn.Size = New System.Drawing.Size(207, 277)
        Me.list_RemoveColumn.TabIndex = 2
        '
        'MetroLabel5
        '
        Me.MetroLabel5.AutoSize = True
        Me.MetroLabel5.Location = New System.Drawing.Point(1085, 85)
        Me.MetroLabel5.Name = "MetroLabel5"
        Me.MetroLabel5.Size = New System.Drawing.Size(123, 19)
        Me.MetroLabel5.Style = MetroFramework.MetroColorStyle.Red
        Me.MetroLabel5.TabIndex = 11
        Me.MetroLabel5.Text = "Columns Remove:"
        Me.MetroLabel5.UseStyleColors = True
        '
        'MetroLabel6
        '
        Me.MetroLabel6.AutoSize = True
        Me.MetroLabel6.Location = New System.Drawing.Point(23, 243)
        Me.MetroLabel6.Name = "MetroLabel6"
        Me.MetroLabel6.Size = New System.Drawing.Size(73, 19)
        Me.MetroLabel6.TabIndex = 12
        Me.MetroLabel6.Text = "Coded by:"
        '
        'MetroLabel7
        '
        Me.MetroLabel7.AutoSize = True
        Me.MetroLabel7.Location = New System.Drawing.Point(23, 262)
        Me.MetroLabel7.Name = "MetroLabel7"
        Me.MetroLabel7.Size = New System.Drawing.Size(167, 19)
        Me.MetroLabel7.TabIndex = 13
        Me.MetroLabel7.Text = "Dedicated to my teacher:"
        '
        'MetroLabel8
        '
        Me.MetroLabel8.AutoSize = True
        Me.MetroLabel8.FontWeight = MetroFramework.MetroLabelWeight.Regular
        Me.MetroLabel8.Location = New System.Drawing.Point(184, 262)
        Me.MetroLabel8.Name = "MetroLabel8"
        Me.MetroLabel8.Size = New System.Drawing.Size(53, 19)
        Me.MetroLabel8.Style = MetroFramework.MetroColorStyle.Red
        Me.MetroLabel8.TabIndex = 12
        Me.MetroLabel8.Text = " Teacher.Example"
        Me.MetroLabel8.UseStyleColors = True
        '
        'MetroLabel9
        '
        Me.MetroLabel9.AutoSize = True
        Me.MetroLabel9.FontWeight = MetroFramework.MetroLabelWeight.Regular
        Me.MetroLabel9.Location = New System.Drawing.Point(92, 243)
        Me.MetroLabel9.Name = "MetroLabel9"
        Me.MetroLabel9.Size = New System.Drawing.Size(84, 19)
        Me.MetroLabel9.Style = MetroFramework.MetroColorStyle.Red
        Me.MetroLabel9.TabIndex = 12
        Me.MetroLabel9.Text = "Author.Example"
        Me.MetroLabel9.UseStyleColors = True
        '
        'MetroLabel10
        '
        Me.MetroLabel10.AutoSize = True
        Me.MetroLabel10.Location = New System.Drawing.Point(23, 300)
        Me.MetroLabel10.Name = "MetroLabel10"
        Me.MetroLabel10.Size = New System.Drawing.Size(68, 19)
        Me.MetroLabel10.TabIndex = 15
        Me.MetroLabel10.Text = "Web site:"
        '
        'MetroLabel11
        '
        Me.MetroLabel11.AutoSize = True
        Me.MetroLabel11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroLabel11.FontWeight = MetroFramework.MetroLabelWeight.Regular
        Me.MetroLabel11.Location = New System.Drawing.Point(87, 300)
        Me.MetroLabel11.Name = "MetroLabel11"
        Me.MetroLabel11.Size = New System.Drawing.Size(157, 19)
        Me.MetroLabel11.Style = MetroFramework.MetroColorStyle.Red
        Me.MetroLabel11.TabIndex = 14
        Me.MetroLabel11.Text = "https://www.forum.example"
        Me.MetroLabel11.UseStyleColors = True
        '
        'MetroLabel12
        '
        Me.MetroLabel12.AutoSize = True
        Me.MetroLabel12.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel12.Location = New System.Drawing.Point(23, 219)
        Me.MetroLabel12.Name = "MetroLabel12"
        Me.MetroLabel12.Size = New System.Drawing.Size(56, 19)
        Me.MetroLabel12.TabIndex = 16
        Me.MetroLabel12.Text = "About:"
        '
        'MetroLabel13
        '
        Me.MetroLabel13.AutoSize = True
        Me.MetroLabel13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroLabel13.Location = New System.Drawing.Point(92, 282)
        Me.MetroLabel13.Name = "MetroLabel13"
        Me.MetroLabel13.Size = New System.Drawing.Size(95, 19)
        Me.MetroLabel13.Style = MetroFramework.MetroColorStyle.Red
        Me.MetroLabel13.TabIndex = 4
        Me.MetroLabel13.Text = "@example_author"
        Me.MetroLabel13.UseStyleColors = True
        '
        'MetroLabel14
        '
        Me.MetroLabel14.AutoSize = True
        Me.MetroLabel14.Location = New System.Drawing.Point(23, 281)
        Me.MetroLabel14.Name = "MetroLabel14"
        Me.MetroLabel14.Size = New System.Drawing.Size(73, 19)
        Me.MetroLabel14.TabIndex = 17
        Me.MetroLabel14.Text = "Telegram:"
        '
        'Home
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1315, 409)
        Me.Controls.Add(Me.MetroLabel14)
        Me.Controls.Add(Me.MetroLabel12)
        Me.Controls.Add(Me.MetroLabel10)
        Me.Controls.Add(Me.MetroLabel11)
        Me.Controls.Add(Me.MetroLabel7)
        Me.Controls.Add(Me.MetroLabel8)
        Me.Controls.Add(Me.MetroLabel9)
        Me.Controls.Add(Me.MetroLabel6)
        Me.Controls.Add(Me.MetroLabel5)
        Me.Controls.Add(Me.list_RemoveColumn)
        Me.Controls.Add(Me.MetroLabel4)
        Me.Controls.Add(Me.MetroLabel3)
        Me.Controls.Add(Me.txt_VBA)
        Me.Controls.Add(Me.txt_SQL)
        Me.Controls.Add(Me.comb_QueryType)
        Me.Controls.Add(Me.MetroLabel13)
        Me.Controls.Add(Me.MetroLabel2)
        Me.Controls.Add(Me.MetroLabel1)
        Me.Controls.Add(Me.txt_TableName)
        Me.Controls.Add(Me.cmd_Convert)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Home"
        Me.Resizable = False
        Me.Text = "Convert SQL to VBA v0.1b"
        Me.TextAlign = MetroFramework.Forms.MetroFormTextAlign.Center
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmd_Convert As MetroFramework.Controls.MetroButton
    Friend WithEvents txt_TableName As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel1 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel2 As MetroFramework.Controls.MetroLabel
    Friend WithEvents comb_QueryType As MetroFramework.Controls.MetroComboBox
    Friend WithEvents txt_SQL As System.Windows.Forms.TextBox
    Friend WithEvents txt_VBA As System.Windows.Forms.TextBox
    Friend WithEvents MetroLabel3 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel4 As MetroFramework.Controls.MetroLabel
    Friend WithEvents list_RemoveColumn As System.Windows.Forms.ListBox
    Friend WithEvents MetroLabel5 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel6 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel7 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel8 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel9 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel10 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel11 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel12 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel13 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel14 As MetroFramework.Controls.MetroLabel

End Class
