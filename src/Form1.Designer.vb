Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GridGroupingControl2 As Syncfusion.Windows.Forms.Grid.Grouping.GridGroupingControl
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents SqlDataAdapter1 As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents GridGroupingControl1 As Syncfusion.Windows.Forms.Grid.Grouping.GridGroupingControl
    Friend WithEvents SqlConnection1 As System.Data.SqlClient.SqlConnection
    Friend WithEvents DataSet11 As BugofChineseColumnHeader.DataSet1
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Dim GridColumnDescriptor1 As Syncfusion.Windows.Forms.Grid.Grouping.GridColumnDescriptor = New Syncfusion.Windows.Forms.Grid.Grouping.GridColumnDescriptor
        Dim GridColumnDescriptor2 As Syncfusion.Windows.Forms.Grid.Grouping.GridColumnDescriptor = New Syncfusion.Windows.Forms.Grid.Grouping.GridColumnDescriptor
        Dim GridColumnDescriptor3 As Syncfusion.Windows.Forms.Grid.Grouping.GridColumnDescriptor = New Syncfusion.Windows.Forms.Grid.Grouping.GridColumnDescriptor
        Dim GridColumnDescriptor4 As Syncfusion.Windows.Forms.Grid.Grouping.GridColumnDescriptor = New Syncfusion.Windows.Forms.Grid.Grouping.GridColumnDescriptor
        Dim GridColumnDescriptor5 As Syncfusion.Windows.Forms.Grid.Grouping.GridColumnDescriptor = New Syncfusion.Windows.Forms.Grid.Grouping.GridColumnDescriptor
        Dim GridColumnDescriptor6 As Syncfusion.Windows.Forms.Grid.Grouping.GridColumnDescriptor = New Syncfusion.Windows.Forms.Grid.Grouping.GridColumnDescriptor
        Dim GridColumnDescriptor7 As Syncfusion.Windows.Forms.Grid.Grouping.GridColumnDescriptor = New Syncfusion.Windows.Forms.Grid.Grouping.GridColumnDescriptor
        Dim GridColumnDescriptor8 As Syncfusion.Windows.Forms.Grid.Grouping.GridColumnDescriptor = New Syncfusion.Windows.Forms.Grid.Grouping.GridColumnDescriptor
        Dim GridColumnDescriptor9 As Syncfusion.Windows.Forms.Grid.Grouping.GridColumnDescriptor = New Syncfusion.Windows.Forms.Grid.Grouping.GridColumnDescriptor
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GridGroupingControl1 = New Syncfusion.Windows.Forms.Grid.Grouping.GridGroupingControl
        Me.DataSet11 = New BugofChineseColumnHeader.DataSet1
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.GridGroupingControl2 = New Syncfusion.Windows.Forms.Grid.Grouping.GridGroupingControl
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.SqlDataAdapter1 = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlConnection1 = New System.Data.SqlClient.SqlConnection
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.GridGroupingControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.GridGroupingControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.AccessibleDescription = resources.GetString("TabControl1.AccessibleDescription")
        Me.TabControl1.AccessibleName = resources.GetString("TabControl1.AccessibleName")
        Me.TabControl1.Alignment = CType(resources.GetObject("TabControl1.Alignment"), System.Windows.Forms.TabAlignment)
        Me.TabControl1.Anchor = CType(resources.GetObject("TabControl1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Appearance = CType(resources.GetObject("TabControl1.Appearance"), System.Windows.Forms.TabAppearance)
        Me.TabControl1.BackgroundImage = CType(resources.GetObject("TabControl1.BackgroundImage"), System.Drawing.Image)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = CType(resources.GetObject("TabControl1.Dock"), System.Windows.Forms.DockStyle)
        Me.TabControl1.Enabled = CType(resources.GetObject("TabControl1.Enabled"), Boolean)
        Me.TabControl1.Font = CType(resources.GetObject("TabControl1.Font"), System.Drawing.Font)
        Me.TabControl1.ImeMode = CType(resources.GetObject("TabControl1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabControl1.ItemSize = CType(resources.GetObject("TabControl1.ItemSize"), System.Drawing.Size)
        Me.TabControl1.Location = CType(resources.GetObject("TabControl1.Location"), System.Drawing.Point)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = CType(resources.GetObject("TabControl1.Padding"), System.Drawing.Point)
        Me.TabControl1.RightToLeft = CType(resources.GetObject("TabControl1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.ShowToolTips = CType(resources.GetObject("TabControl1.ShowToolTips"), Boolean)
        Me.TabControl1.Size = CType(resources.GetObject("TabControl1.Size"), System.Drawing.Size)
        Me.TabControl1.TabIndex = CType(resources.GetObject("TabControl1.TabIndex"), Integer)
        Me.TabControl1.Text = resources.GetString("TabControl1.Text")
        Me.TabControl1.Visible = CType(resources.GetObject("TabControl1.Visible"), Boolean)
        '
        'TabPage1
        '
        Me.TabPage1.AccessibleDescription = resources.GetString("TabPage1.AccessibleDescription")
        Me.TabPage1.AccessibleName = resources.GetString("TabPage1.AccessibleName")
        Me.TabPage1.Anchor = CType(resources.GetObject("TabPage1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPage1.AutoScroll = CType(resources.GetObject("TabPage1.AutoScroll"), Boolean)
        Me.TabPage1.AutoScrollMargin = CType(resources.GetObject("TabPage1.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPage1.AutoScrollMinSize = CType(resources.GetObject("TabPage1.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPage1.BackgroundImage = CType(resources.GetObject("TabPage1.BackgroundImage"), System.Drawing.Image)
        Me.TabPage1.Controls.Add(Me.RadioButton2)
        Me.TabPage1.Controls.Add(Me.RadioButton1)
        Me.TabPage1.Controls.Add(Me.TextBox2)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Dock = CType(resources.GetObject("TabPage1.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPage1.Enabled = CType(resources.GetObject("TabPage1.Enabled"), Boolean)
        Me.TabPage1.Font = CType(resources.GetObject("TabPage1.Font"), System.Drawing.Font)
        Me.TabPage1.ImageIndex = CType(resources.GetObject("TabPage1.ImageIndex"), Integer)
        Me.TabPage1.ImeMode = CType(resources.GetObject("TabPage1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPage1.Location = CType(resources.GetObject("TabPage1.Location"), System.Drawing.Point)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.RightToLeft = CType(resources.GetObject("TabPage1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPage1.Size = CType(resources.GetObject("TabPage1.Size"), System.Drawing.Size)
        Me.TabPage1.TabIndex = CType(resources.GetObject("TabPage1.TabIndex"), Integer)
        Me.TabPage1.Text = resources.GetString("TabPage1.Text")
        Me.TabPage1.ToolTipText = resources.GetString("TabPage1.ToolTipText")
        Me.TabPage1.Visible = CType(resources.GetObject("TabPage1.Visible"), Boolean)
        '
        'RadioButton2
        '
        Me.RadioButton2.AccessibleDescription = resources.GetString("RadioButton2.AccessibleDescription")
        Me.RadioButton2.AccessibleName = resources.GetString("RadioButton2.AccessibleName")
        Me.RadioButton2.Anchor = CType(resources.GetObject("RadioButton2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButton2.Appearance = CType(resources.GetObject("RadioButton2.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButton2.BackgroundImage = CType(resources.GetObject("RadioButton2.BackgroundImage"), System.Drawing.Image)
        Me.RadioButton2.CheckAlign = CType(resources.GetObject("RadioButton2.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton2.Dock = CType(resources.GetObject("RadioButton2.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButton2.Enabled = CType(resources.GetObject("RadioButton2.Enabled"), Boolean)
        Me.RadioButton2.FlatStyle = CType(resources.GetObject("RadioButton2.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButton2.Font = CType(resources.GetObject("RadioButton2.Font"), System.Drawing.Font)
        Me.RadioButton2.Image = CType(resources.GetObject("RadioButton2.Image"), System.Drawing.Image)
        Me.RadioButton2.ImageAlign = CType(resources.GetObject("RadioButton2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton2.ImageIndex = CType(resources.GetObject("RadioButton2.ImageIndex"), Integer)
        Me.RadioButton2.ImeMode = CType(resources.GetObject("RadioButton2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioButton2.Location = CType(resources.GetObject("RadioButton2.Location"), System.Drawing.Point)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.RightToLeft = CType(resources.GetObject("RadioButton2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioButton2.Size = CType(resources.GetObject("RadioButton2.Size"), System.Drawing.Size)
        Me.RadioButton2.TabIndex = CType(resources.GetObject("RadioButton2.TabIndex"), Integer)
        Me.RadioButton2.Text = resources.GetString("RadioButton2.Text")
        Me.RadioButton2.TextAlign = CType(resources.GetObject("RadioButton2.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton2.Visible = CType(resources.GetObject("RadioButton2.Visible"), Boolean)
        '
        'RadioButton1
        '
        Me.RadioButton1.AccessibleDescription = resources.GetString("RadioButton1.AccessibleDescription")
        Me.RadioButton1.AccessibleName = resources.GetString("RadioButton1.AccessibleName")
        Me.RadioButton1.Anchor = CType(resources.GetObject("RadioButton1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButton1.Appearance = CType(resources.GetObject("RadioButton1.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButton1.BackgroundImage = CType(resources.GetObject("RadioButton1.BackgroundImage"), System.Drawing.Image)
        Me.RadioButton1.CheckAlign = CType(resources.GetObject("RadioButton1.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton1.Dock = CType(resources.GetObject("RadioButton1.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButton1.Enabled = CType(resources.GetObject("RadioButton1.Enabled"), Boolean)
        Me.RadioButton1.FlatStyle = CType(resources.GetObject("RadioButton1.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButton1.Font = CType(resources.GetObject("RadioButton1.Font"), System.Drawing.Font)
        Me.RadioButton1.Image = CType(resources.GetObject("RadioButton1.Image"), System.Drawing.Image)
        Me.RadioButton1.ImageAlign = CType(resources.GetObject("RadioButton1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton1.ImageIndex = CType(resources.GetObject("RadioButton1.ImageIndex"), Integer)
        Me.RadioButton1.ImeMode = CType(resources.GetObject("RadioButton1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioButton1.Location = CType(resources.GetObject("RadioButton1.Location"), System.Drawing.Point)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.RightToLeft = CType(resources.GetObject("RadioButton1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioButton1.Size = CType(resources.GetObject("RadioButton1.Size"), System.Drawing.Size)
        Me.RadioButton1.TabIndex = CType(resources.GetObject("RadioButton1.TabIndex"), Integer)
        Me.RadioButton1.Text = resources.GetString("RadioButton1.Text")
        Me.RadioButton1.TextAlign = CType(resources.GetObject("RadioButton1.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton1.Visible = CType(resources.GetObject("RadioButton1.Visible"), Boolean)
        '
        'TextBox2
        '
        Me.TextBox2.AccessibleDescription = resources.GetString("TextBox2.AccessibleDescription")
        Me.TextBox2.AccessibleName = resources.GetString("TextBox2.AccessibleName")
        Me.TextBox2.Anchor = CType(resources.GetObject("TextBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBox2.AutoSize = CType(resources.GetObject("TextBox2.AutoSize"), Boolean)
        Me.TextBox2.BackgroundImage = CType(resources.GetObject("TextBox2.BackgroundImage"), System.Drawing.Image)
        Me.TextBox2.Dock = CType(resources.GetObject("TextBox2.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBox2.Enabled = CType(resources.GetObject("TextBox2.Enabled"), Boolean)
        Me.TextBox2.Font = CType(resources.GetObject("TextBox2.Font"), System.Drawing.Font)
        Me.TextBox2.ImeMode = CType(resources.GetObject("TextBox2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBox2.Location = CType(resources.GetObject("TextBox2.Location"), System.Drawing.Point)
        Me.TextBox2.MaxLength = CType(resources.GetObject("TextBox2.MaxLength"), Integer)
        Me.TextBox2.Multiline = CType(resources.GetObject("TextBox2.Multiline"), Boolean)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.PasswordChar = CType(resources.GetObject("TextBox2.PasswordChar"), Char)
        Me.TextBox2.RightToLeft = CType(resources.GetObject("TextBox2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBox2.ScrollBars = CType(resources.GetObject("TextBox2.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBox2.Size = CType(resources.GetObject("TextBox2.Size"), System.Drawing.Size)
        Me.TextBox2.TabIndex = CType(resources.GetObject("TextBox2.TabIndex"), Integer)
        Me.TextBox2.Text = resources.GetString("TextBox2.Text")
        Me.TextBox2.TextAlign = CType(resources.GetObject("TextBox2.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBox2.Visible = CType(resources.GetObject("TextBox2.Visible"), Boolean)
        Me.TextBox2.WordWrap = CType(resources.GetObject("TextBox2.WordWrap"), Boolean)
        '
        'TextBox1
        '
        Me.TextBox1.AccessibleDescription = resources.GetString("TextBox1.AccessibleDescription")
        Me.TextBox1.AccessibleName = resources.GetString("TextBox1.AccessibleName")
        Me.TextBox1.Anchor = CType(resources.GetObject("TextBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.AutoSize = CType(resources.GetObject("TextBox1.AutoSize"), Boolean)
        Me.TextBox1.BackgroundImage = CType(resources.GetObject("TextBox1.BackgroundImage"), System.Drawing.Image)
        Me.TextBox1.Dock = CType(resources.GetObject("TextBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBox1.Enabled = CType(resources.GetObject("TextBox1.Enabled"), Boolean)
        Me.TextBox1.Font = CType(resources.GetObject("TextBox1.Font"), System.Drawing.Font)
        Me.TextBox1.ImeMode = CType(resources.GetObject("TextBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBox1.Location = CType(resources.GetObject("TextBox1.Location"), System.Drawing.Point)
        Me.TextBox1.MaxLength = CType(resources.GetObject("TextBox1.MaxLength"), Integer)
        Me.TextBox1.Multiline = CType(resources.GetObject("TextBox1.Multiline"), Boolean)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.PasswordChar = CType(resources.GetObject("TextBox1.PasswordChar"), Char)
        Me.TextBox1.RightToLeft = CType(resources.GetObject("TextBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBox1.ScrollBars = CType(resources.GetObject("TextBox1.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBox1.Size = CType(resources.GetObject("TextBox1.Size"), System.Drawing.Size)
        Me.TextBox1.TabIndex = CType(resources.GetObject("TextBox1.TabIndex"), Integer)
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        Me.TextBox1.TextAlign = CType(resources.GetObject("TextBox1.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBox1.Visible = CType(resources.GetObject("TextBox1.Visible"), Boolean)
        Me.TextBox1.WordWrap = CType(resources.GetObject("TextBox1.WordWrap"), Boolean)
        '
        'TabPage2
        '
        Me.TabPage2.AccessibleDescription = resources.GetString("TabPage2.AccessibleDescription")
        Me.TabPage2.AccessibleName = resources.GetString("TabPage2.AccessibleName")
        Me.TabPage2.Anchor = CType(resources.GetObject("TabPage2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPage2.AutoScroll = CType(resources.GetObject("TabPage2.AutoScroll"), Boolean)
        Me.TabPage2.AutoScrollMargin = CType(resources.GetObject("TabPage2.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPage2.AutoScrollMinSize = CType(resources.GetObject("TabPage2.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPage2.BackgroundImage = CType(resources.GetObject("TabPage2.BackgroundImage"), System.Drawing.Image)
        Me.TabPage2.Controls.Add(Me.TextBox5)
        Me.TabPage2.Controls.Add(Me.TextBox4)
        Me.TabPage2.Controls.Add(Me.TextBox3)
        Me.TabPage2.Dock = CType(resources.GetObject("TabPage2.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPage2.Enabled = CType(resources.GetObject("TabPage2.Enabled"), Boolean)
        Me.TabPage2.Font = CType(resources.GetObject("TabPage2.Font"), System.Drawing.Font)
        Me.TabPage2.ImageIndex = CType(resources.GetObject("TabPage2.ImageIndex"), Integer)
        Me.TabPage2.ImeMode = CType(resources.GetObject("TabPage2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPage2.Location = CType(resources.GetObject("TabPage2.Location"), System.Drawing.Point)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.RightToLeft = CType(resources.GetObject("TabPage2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPage2.Size = CType(resources.GetObject("TabPage2.Size"), System.Drawing.Size)
        Me.TabPage2.TabIndex = CType(resources.GetObject("TabPage2.TabIndex"), Integer)
        Me.TabPage2.Text = resources.GetString("TabPage2.Text")
        Me.TabPage2.ToolTipText = resources.GetString("TabPage2.ToolTipText")
        Me.TabPage2.Visible = CType(resources.GetObject("TabPage2.Visible"), Boolean)
        '
        'TextBox5
        '
        Me.TextBox5.AccessibleDescription = resources.GetString("TextBox5.AccessibleDescription")
        Me.TextBox5.AccessibleName = resources.GetString("TextBox5.AccessibleName")
        Me.TextBox5.Anchor = CType(resources.GetObject("TextBox5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBox5.AutoSize = CType(resources.GetObject("TextBox5.AutoSize"), Boolean)
        Me.TextBox5.BackgroundImage = CType(resources.GetObject("TextBox5.BackgroundImage"), System.Drawing.Image)
        Me.TextBox5.Dock = CType(resources.GetObject("TextBox5.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBox5.Enabled = CType(resources.GetObject("TextBox5.Enabled"), Boolean)
        Me.TextBox5.Font = CType(resources.GetObject("TextBox5.Font"), System.Drawing.Font)
        Me.TextBox5.ImeMode = CType(resources.GetObject("TextBox5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBox5.Location = CType(resources.GetObject("TextBox5.Location"), System.Drawing.Point)
        Me.TextBox5.MaxLength = CType(resources.GetObject("TextBox5.MaxLength"), Integer)
        Me.TextBox5.Multiline = CType(resources.GetObject("TextBox5.Multiline"), Boolean)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.PasswordChar = CType(resources.GetObject("TextBox5.PasswordChar"), Char)
        Me.TextBox5.RightToLeft = CType(resources.GetObject("TextBox5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBox5.ScrollBars = CType(resources.GetObject("TextBox5.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBox5.Size = CType(resources.GetObject("TextBox5.Size"), System.Drawing.Size)
        Me.TextBox5.TabIndex = CType(resources.GetObject("TextBox5.TabIndex"), Integer)
        Me.TextBox5.Text = resources.GetString("TextBox5.Text")
        Me.TextBox5.TextAlign = CType(resources.GetObject("TextBox5.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBox5.Visible = CType(resources.GetObject("TextBox5.Visible"), Boolean)
        Me.TextBox5.WordWrap = CType(resources.GetObject("TextBox5.WordWrap"), Boolean)
        '
        'TextBox4
        '
        Me.TextBox4.AccessibleDescription = resources.GetString("TextBox4.AccessibleDescription")
        Me.TextBox4.AccessibleName = resources.GetString("TextBox4.AccessibleName")
        Me.TextBox4.Anchor = CType(resources.GetObject("TextBox4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBox4.AutoSize = CType(resources.GetObject("TextBox4.AutoSize"), Boolean)
        Me.TextBox4.BackgroundImage = CType(resources.GetObject("TextBox4.BackgroundImage"), System.Drawing.Image)
        Me.TextBox4.Dock = CType(resources.GetObject("TextBox4.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBox4.Enabled = CType(resources.GetObject("TextBox4.Enabled"), Boolean)
        Me.TextBox4.Font = CType(resources.GetObject("TextBox4.Font"), System.Drawing.Font)
        Me.TextBox4.ImeMode = CType(resources.GetObject("TextBox4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBox4.Location = CType(resources.GetObject("TextBox4.Location"), System.Drawing.Point)
        Me.TextBox4.MaxLength = CType(resources.GetObject("TextBox4.MaxLength"), Integer)
        Me.TextBox4.Multiline = CType(resources.GetObject("TextBox4.Multiline"), Boolean)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.PasswordChar = CType(resources.GetObject("TextBox4.PasswordChar"), Char)
        Me.TextBox4.RightToLeft = CType(resources.GetObject("TextBox4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBox4.ScrollBars = CType(resources.GetObject("TextBox4.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBox4.Size = CType(resources.GetObject("TextBox4.Size"), System.Drawing.Size)
        Me.TextBox4.TabIndex = CType(resources.GetObject("TextBox4.TabIndex"), Integer)
        Me.TextBox4.Text = resources.GetString("TextBox4.Text")
        Me.TextBox4.TextAlign = CType(resources.GetObject("TextBox4.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBox4.Visible = CType(resources.GetObject("TextBox4.Visible"), Boolean)
        Me.TextBox4.WordWrap = CType(resources.GetObject("TextBox4.WordWrap"), Boolean)
        '
        'TextBox3
        '
        Me.TextBox3.AccessibleDescription = resources.GetString("TextBox3.AccessibleDescription")
        Me.TextBox3.AccessibleName = resources.GetString("TextBox3.AccessibleName")
        Me.TextBox3.Anchor = CType(resources.GetObject("TextBox3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBox3.AutoSize = CType(resources.GetObject("TextBox3.AutoSize"), Boolean)
        Me.TextBox3.BackgroundImage = CType(resources.GetObject("TextBox3.BackgroundImage"), System.Drawing.Image)
        Me.TextBox3.Dock = CType(resources.GetObject("TextBox3.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBox3.Enabled = CType(resources.GetObject("TextBox3.Enabled"), Boolean)
        Me.TextBox3.Font = CType(resources.GetObject("TextBox3.Font"), System.Drawing.Font)
        Me.TextBox3.ImeMode = CType(resources.GetObject("TextBox3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBox3.Location = CType(resources.GetObject("TextBox3.Location"), System.Drawing.Point)
        Me.TextBox3.MaxLength = CType(resources.GetObject("TextBox3.MaxLength"), Integer)
        Me.TextBox3.Multiline = CType(resources.GetObject("TextBox3.Multiline"), Boolean)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.PasswordChar = CType(resources.GetObject("TextBox3.PasswordChar"), Char)
        Me.TextBox3.RightToLeft = CType(resources.GetObject("TextBox3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBox3.ScrollBars = CType(resources.GetObject("TextBox3.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBox3.Size = CType(resources.GetObject("TextBox3.Size"), System.Drawing.Size)
        Me.TextBox3.TabIndex = CType(resources.GetObject("TextBox3.TabIndex"), Integer)
        Me.TextBox3.Text = resources.GetString("TextBox3.Text")
        Me.TextBox3.TextAlign = CType(resources.GetObject("TextBox3.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBox3.Visible = CType(resources.GetObject("TextBox3.Visible"), Boolean)
        Me.TextBox3.WordWrap = CType(resources.GetObject("TextBox3.WordWrap"), Boolean)
        '
        'TabControl2
        '
        Me.TabControl2.AccessibleDescription = resources.GetString("TabControl2.AccessibleDescription")
        Me.TabControl2.AccessibleName = resources.GetString("TabControl2.AccessibleName")
        Me.TabControl2.Alignment = CType(resources.GetObject("TabControl2.Alignment"), System.Windows.Forms.TabAlignment)
        Me.TabControl2.Anchor = CType(resources.GetObject("TabControl2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabControl2.Appearance = CType(resources.GetObject("TabControl2.Appearance"), System.Windows.Forms.TabAppearance)
        Me.TabControl2.BackgroundImage = CType(resources.GetObject("TabControl2.BackgroundImage"), System.Drawing.Image)
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Dock = CType(resources.GetObject("TabControl2.Dock"), System.Windows.Forms.DockStyle)
        Me.TabControl2.Enabled = CType(resources.GetObject("TabControl2.Enabled"), Boolean)
        Me.TabControl2.Font = CType(resources.GetObject("TabControl2.Font"), System.Drawing.Font)
        Me.TabControl2.ImeMode = CType(resources.GetObject("TabControl2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabControl2.ItemSize = CType(resources.GetObject("TabControl2.ItemSize"), System.Drawing.Size)
        Me.TabControl2.Location = CType(resources.GetObject("TabControl2.Location"), System.Drawing.Point)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.Padding = CType(resources.GetObject("TabControl2.Padding"), System.Drawing.Point)
        Me.TabControl2.RightToLeft = CType(resources.GetObject("TabControl2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.ShowToolTips = CType(resources.GetObject("TabControl2.ShowToolTips"), Boolean)
        Me.TabControl2.Size = CType(resources.GetObject("TabControl2.Size"), System.Drawing.Size)
        Me.TabControl2.TabIndex = CType(resources.GetObject("TabControl2.TabIndex"), Integer)
        Me.TabControl2.Text = resources.GetString("TabControl2.Text")
        Me.TabControl2.Visible = CType(resources.GetObject("TabControl2.Visible"), Boolean)
        '
        'TabPage3
        '
        Me.TabPage3.AccessibleDescription = resources.GetString("TabPage3.AccessibleDescription")
        Me.TabPage3.AccessibleName = resources.GetString("TabPage3.AccessibleName")
        Me.TabPage3.Anchor = CType(resources.GetObject("TabPage3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPage3.AutoScroll = CType(resources.GetObject("TabPage3.AutoScroll"), Boolean)
        Me.TabPage3.AutoScrollMargin = CType(resources.GetObject("TabPage3.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPage3.AutoScrollMinSize = CType(resources.GetObject("TabPage3.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPage3.BackgroundImage = CType(resources.GetObject("TabPage3.BackgroundImage"), System.Drawing.Image)
        Me.TabPage3.Controls.Add(Me.GridGroupingControl1)
        Me.TabPage3.Dock = CType(resources.GetObject("TabPage3.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPage3.Enabled = CType(resources.GetObject("TabPage3.Enabled"), Boolean)
        Me.TabPage3.Font = CType(resources.GetObject("TabPage3.Font"), System.Drawing.Font)
        Me.TabPage3.ImageIndex = CType(resources.GetObject("TabPage3.ImageIndex"), Integer)
        Me.TabPage3.ImeMode = CType(resources.GetObject("TabPage3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPage3.Location = CType(resources.GetObject("TabPage3.Location"), System.Drawing.Point)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.RightToLeft = CType(resources.GetObject("TabPage3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPage3.Size = CType(resources.GetObject("TabPage3.Size"), System.Drawing.Size)
        Me.TabPage3.TabIndex = CType(resources.GetObject("TabPage3.TabIndex"), Integer)
        Me.TabPage3.Text = resources.GetString("TabPage3.Text")
        Me.TabPage3.ToolTipText = resources.GetString("TabPage3.ToolTipText")
        Me.TabPage3.Visible = CType(resources.GetObject("TabPage3.Visible"), Boolean)
        '
        'GridGroupingControl1
        '
        Me.GridGroupingControl1.AccessibleDescription = resources.GetString("GridGroupingControl1.AccessibleDescription")
        Me.GridGroupingControl1.AccessibleName = resources.GetString("GridGroupingControl1.AccessibleName")
        Me.GridGroupingControl1.Anchor = CType(resources.GetObject("GridGroupingControl1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GridGroupingControl1.BackColor = System.Drawing.SystemColors.Window
        Me.GridGroupingControl1.BackgroundImage = CType(resources.GetObject("GridGroupingControl1.BackgroundImage"), System.Drawing.Image)
        Me.GridGroupingControl1.DataSource = Me.DataSet11.vwUSR_GetPatientOrders
        Me.GridGroupingControl1.Dock = CType(resources.GetObject("GridGroupingControl1.Dock"), System.Windows.Forms.DockStyle)
        Me.GridGroupingControl1.Enabled = CType(resources.GetObject("GridGroupingControl1.Enabled"), Boolean)
        Me.GridGroupingControl1.Font = CType(resources.GetObject("GridGroupingControl1.Font"), System.Drawing.Font)
        Me.GridGroupingControl1.ImeMode = CType(resources.GetObject("GridGroupingControl1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GridGroupingControl1.Location = CType(resources.GetObject("GridGroupingControl1.Location"), System.Drawing.Point)
        Me.GridGroupingControl1.Name = "GridGroupingControl1"
        Me.GridGroupingControl1.RightToLeft = CType(resources.GetObject("GridGroupingControl1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GridGroupingControl1.Size = CType(resources.GetObject("GridGroupingControl1.Size"), System.Drawing.Size)
        Me.GridGroupingControl1.TabIndex = CType(resources.GetObject("GridGroupingControl1.TabIndex"), Integer)
        Me.GridGroupingControl1.TableDescriptor.Columns.AddRange(New Syncfusion.Windows.Forms.Grid.Grouping.GridColumnDescriptor() {New Syncfusion.Windows.Forms.Grid.Grouping.GridColumnDescriptor("PrintThis"), New Syncfusion.Windows.Forms.Grid.Grouping.GridColumnDescriptor("AccessionNum1"), New Syncfusion.Windows.Forms.Grid.Grouping.GridColumnDescriptor("AccessionNum2"), New Syncfusion.Windows.Forms.Grid.Grouping.GridColumnDescriptor("PatientID"), New Syncfusion.Windows.Forms.Grid.Grouping.GridColumnDescriptor("OrderID"), New Syncfusion.Windows.Forms.Grid.Grouping.GridColumnDescriptor("PatientName"), New Syncfusion.Windows.Forms.Grid.Grouping.GridColumnDescriptor("PrimaryID"), New Syncfusion.Windows.Forms.Grid.Grouping.GridColumnDescriptor("SecondaryID"), New Syncfusion.Windows.Forms.Grid.Grouping.GridColumnDescriptor("Julian")})
        Me.GridGroupingControl1.TableDescriptor.SortedColumns.AddRange(New Syncfusion.Grouping.SortColumnDescriptor() {New Syncfusion.Grouping.SortColumnDescriptor("AccessionNum1", System.ComponentModel.ListSortDirection.Ascending)})
        Me.GridGroupingControl1.TableDescriptor.TableOptions.CaptionRowHeight = 24
        Me.GridGroupingControl1.Text = resources.GetString("GridGroupingControl1.Text")
        Me.GridGroupingControl1.VersionInfo = "3.201.1.0"
        Me.GridGroupingControl1.Visible = CType(resources.GetObject("GridGroupingControl1.Visible"), Boolean)
        '
        'DataSet11
        '
        Me.DataSet11.DataSetName = "DataSet1"
        Me.DataSet11.Locale = New System.Globalization.CultureInfo("zh-TW")
        '
        'TabPage4
        '
        Me.TabPage4.AccessibleDescription = resources.GetString("TabPage4.AccessibleDescription")
        Me.TabPage4.AccessibleName = resources.GetString("TabPage4.AccessibleName")
        Me.TabPage4.Anchor = CType(resources.GetObject("TabPage4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPage4.AutoScroll = CType(resources.GetObject("TabPage4.AutoScroll"), Boolean)
        Me.TabPage4.AutoScrollMargin = CType(resources.GetObject("TabPage4.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPage4.AutoScrollMinSize = CType(resources.GetObject("TabPage4.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPage4.BackgroundImage = CType(resources.GetObject("TabPage4.BackgroundImage"), System.Drawing.Image)
        Me.TabPage4.Controls.Add(Me.GridGroupingControl2)
        Me.TabPage4.Dock = CType(resources.GetObject("TabPage4.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPage4.Enabled = CType(resources.GetObject("TabPage4.Enabled"), Boolean)
        Me.TabPage4.Font = CType(resources.GetObject("TabPage4.Font"), System.Drawing.Font)
        Me.TabPage4.ImageIndex = CType(resources.GetObject("TabPage4.ImageIndex"), Integer)
        Me.TabPage4.ImeMode = CType(resources.GetObject("TabPage4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPage4.Location = CType(resources.GetObject("TabPage4.Location"), System.Drawing.Point)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.RightToLeft = CType(resources.GetObject("TabPage4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPage4.Size = CType(resources.GetObject("TabPage4.Size"), System.Drawing.Size)
        Me.TabPage4.TabIndex = CType(resources.GetObject("TabPage4.TabIndex"), Integer)
        Me.TabPage4.Text = resources.GetString("TabPage4.Text")
        Me.TabPage4.ToolTipText = resources.GetString("TabPage4.ToolTipText")
        Me.TabPage4.Visible = CType(resources.GetObject("TabPage4.Visible"), Boolean)
        '
        'GridGroupingControl2
        '
        Me.GridGroupingControl2.AccessibleDescription = resources.GetString("GridGroupingControl2.AccessibleDescription")
        Me.GridGroupingControl2.AccessibleName = resources.GetString("GridGroupingControl2.AccessibleName")
        Me.GridGroupingControl2.Anchor = CType(resources.GetObject("GridGroupingControl2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GridGroupingControl2.BackColor = System.Drawing.SystemColors.Window
        Me.GridGroupingControl2.BackgroundImage = CType(resources.GetObject("GridGroupingControl2.BackgroundImage"), System.Drawing.Image)
        Me.GridGroupingControl2.DataSource = Me.DataSet11.vwUSR_GetPatientOrders
        Me.GridGroupingControl2.Dock = CType(resources.GetObject("GridGroupingControl2.Dock"), System.Windows.Forms.DockStyle)
        Me.GridGroupingControl2.Enabled = CType(resources.GetObject("GridGroupingControl2.Enabled"), Boolean)
        Me.GridGroupingControl2.Font = CType(resources.GetObject("GridGroupingControl2.Font"), System.Drawing.Font)
        Me.GridGroupingControl2.ImeMode = CType(resources.GetObject("GridGroupingControl2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GridGroupingControl2.Location = CType(resources.GetObject("GridGroupingControl2.Location"), System.Drawing.Point)
        Me.GridGroupingControl2.Name = "GridGroupingControl2"
        Me.GridGroupingControl2.RightToLeft = CType(resources.GetObject("GridGroupingControl2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GridGroupingControl2.Size = CType(resources.GetObject("GridGroupingControl2.Size"), System.Drawing.Size)
        Me.GridGroupingControl2.TabIndex = CType(resources.GetObject("GridGroupingControl2.TabIndex"), Integer)
        GridColumnDescriptor1.HeaderText = resources.GetString("GridColumnDescriptor1.HeaderText")
        GridColumnDescriptor1.MappingName = "LocationCode"
        GridColumnDescriptor2.HeaderText = resources.GetString("GridColumnDescriptor2.HeaderText")
        GridColumnDescriptor2.MappingName = "Location"
        GridColumnDescriptor3.HeaderText = resources.GetString("GridColumnDescriptor3.HeaderText")
        GridColumnDescriptor3.MappingName = "ChargeCode"
        GridColumnDescriptor4.HeaderText = resources.GetString("GridColumnDescriptor4.HeaderText")
        GridColumnDescriptor4.MappingName = "ChargeName"
        GridColumnDescriptor5.HeaderText = resources.GetString("GridColumnDescriptor5.HeaderText")
        GridColumnDescriptor5.MappingName = "DateOrdered"
        GridColumnDescriptor6.HeaderText = resources.GetString("GridColumnDescriptor6.HeaderText")
        GridColumnDescriptor6.MappingName = "PriorityCode"
        GridColumnDescriptor7.HeaderText = resources.GetString("GridColumnDescriptor7.HeaderText")
        GridColumnDescriptor7.MappingName = "PriorityName"
        GridColumnDescriptor8.HeaderText = resources.GetString("GridColumnDescriptor8.HeaderText")
        GridColumnDescriptor8.MappingName = "Comment"
        GridColumnDescriptor9.HeaderText = resources.GetString("GridColumnDescriptor9.HeaderText")
        GridColumnDescriptor9.MappingName = "DateCollected"
        Me.GridGroupingControl2.TableDescriptor.Columns.AddRange(New Syncfusion.Windows.Forms.Grid.Grouping.GridColumnDescriptor() {GridColumnDescriptor1, GridColumnDescriptor2, GridColumnDescriptor3, GridColumnDescriptor4, GridColumnDescriptor5, GridColumnDescriptor6, GridColumnDescriptor7, GridColumnDescriptor8, GridColumnDescriptor9})
        Me.GridGroupingControl2.TableDescriptor.SortedColumns.AddRange(New Syncfusion.Grouping.SortColumnDescriptor() {New Syncfusion.Grouping.SortColumnDescriptor("LocationCode", System.ComponentModel.ListSortDirection.Ascending)})
        Me.GridGroupingControl2.Text = resources.GetString("GridGroupingControl2.Text")
        Me.GridGroupingControl2.VersionInfo = "3.201.1.0"
        Me.GridGroupingControl2.Visible = CType(resources.GetObject("GridGroupingControl2.Visible"), Boolean)
        '
        'Button1
        '
        Me.Button1.AccessibleDescription = resources.GetString("Button1.AccessibleDescription")
        Me.Button1.AccessibleName = resources.GetString("Button1.AccessibleName")
        Me.Button1.Anchor = CType(resources.GetObject("Button1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.Dock = CType(resources.GetObject("Button1.Dock"), System.Windows.Forms.DockStyle)
        Me.Button1.Enabled = CType(resources.GetObject("Button1.Enabled"), Boolean)
        Me.Button1.FlatStyle = CType(resources.GetObject("Button1.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Button1.Font = CType(resources.GetObject("Button1.Font"), System.Drawing.Font)
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = CType(resources.GetObject("Button1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Button1.ImageIndex = CType(resources.GetObject("Button1.ImageIndex"), Integer)
        Me.Button1.ImeMode = CType(resources.GetObject("Button1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Button1.Location = CType(resources.GetObject("Button1.Location"), System.Drawing.Point)
        Me.Button1.Name = "Button1"
        Me.Button1.RightToLeft = CType(resources.GetObject("Button1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Button1.Size = CType(resources.GetObject("Button1.Size"), System.Drawing.Size)
        Me.Button1.TabIndex = CType(resources.GetObject("Button1.TabIndex"), Integer)
        Me.Button1.Text = resources.GetString("Button1.Text")
        Me.Button1.TextAlign = CType(resources.GetObject("Button1.TextAlign"), System.Drawing.ContentAlignment)
        Me.Button1.Visible = CType(resources.GetObject("Button1.Visible"), Boolean)
        '
        'Button2
        '
        Me.Button2.AccessibleDescription = resources.GetString("Button2.AccessibleDescription")
        Me.Button2.AccessibleName = resources.GetString("Button2.AccessibleName")
        Me.Button2.Anchor = CType(resources.GetObject("Button2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.Dock = CType(resources.GetObject("Button2.Dock"), System.Windows.Forms.DockStyle)
        Me.Button2.Enabled = CType(resources.GetObject("Button2.Enabled"), Boolean)
        Me.Button2.FlatStyle = CType(resources.GetObject("Button2.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Button2.Font = CType(resources.GetObject("Button2.Font"), System.Drawing.Font)
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = CType(resources.GetObject("Button2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Button2.ImageIndex = CType(resources.GetObject("Button2.ImageIndex"), Integer)
        Me.Button2.ImeMode = CType(resources.GetObject("Button2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Button2.Location = CType(resources.GetObject("Button2.Location"), System.Drawing.Point)
        Me.Button2.Name = "Button2"
        Me.Button2.RightToLeft = CType(resources.GetObject("Button2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Button2.Size = CType(resources.GetObject("Button2.Size"), System.Drawing.Size)
        Me.Button2.TabIndex = CType(resources.GetObject("Button2.TabIndex"), Integer)
        Me.Button2.Text = resources.GetString("Button2.Text")
        Me.Button2.TextAlign = CType(resources.GetObject("Button2.TextAlign"), System.Drawing.ContentAlignment)
        Me.Button2.Visible = CType(resources.GetObject("Button2.Visible"), Boolean)
        '
        'SqlDataAdapter1
        '
        Me.SqlDataAdapter1.InsertCommand = Me.SqlInsertCommand1
        Me.SqlDataAdapter1.SelectCommand = Me.SqlSelectCommand1
        Me.SqlDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "vwUSR_GetPatientOrders", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("PrintThis", "PrintThis"), New System.Data.Common.DataColumnMapping("AccessionNum1", "AccessionNum1"), New System.Data.Common.DataColumnMapping("AccessionNum2", "AccessionNum2"), New System.Data.Common.DataColumnMapping("PatientID", "PatientID"), New System.Data.Common.DataColumnMapping("OrderID", "OrderID"), New System.Data.Common.DataColumnMapping("PatientName", "PatientName"), New System.Data.Common.DataColumnMapping("PrimaryID", "PrimaryID"), New System.Data.Common.DataColumnMapping("SecondaryID", "SecondaryID"), New System.Data.Common.DataColumnMapping("Julian", "Julian"), New System.Data.Common.DataColumnMapping("Department", "Department"), New System.Data.Common.DataColumnMapping("Sequence", "Sequence"), New System.Data.Common.DataColumnMapping("DoctorID", "DoctorID"), New System.Data.Common.DataColumnMapping("DoctorLoginName", "DoctorLoginName"), New System.Data.Common.DataColumnMapping("DoctorName", "DoctorName"), New System.Data.Common.DataColumnMapping("LocationCode", "LocationCode"), New System.Data.Common.DataColumnMapping("Location", "Location"), New System.Data.Common.DataColumnMapping("ChargeCode", "ChargeCode"), New System.Data.Common.DataColumnMapping("ChargeName", "ChargeName"), New System.Data.Common.DataColumnMapping("DateOrdered", "DateOrdered"), New System.Data.Common.DataColumnMapping("PriorityCode", "PriorityCode"), New System.Data.Common.DataColumnMapping("PriorityName", "PriorityName"), New System.Data.Common.DataColumnMapping("Comment", "Comment"), New System.Data.Common.DataColumnMapping("DateCollected", "DateCollected"), New System.Data.Common.DataColumnMapping("CollectedBy", "CollectedBy"), New System.Data.Common.DataColumnMapping("CollectedByLoginName", "CollectedByLoginName"), New System.Data.Common.DataColumnMapping("CollectedByUserID", "CollectedByUserID"), New System.Data.Common.DataColumnMapping("DateReceived", "DateReceived"), New System.Data.Common.DataColumnMapping("ReceivedBy", "ReceivedBy"), New System.Data.Common.DataColumnMapping("ReceivedByLoginName", "ReceivedByLoginName"), New System.Data.Common.DataColumnMapping("ReceivedByUserID", "ReceivedByUserID"), New System.Data.Common.DataColumnMapping("isBuffer", "isBuffer"), New System.Data.Common.DataColumnMapping("CurrentUser", "CurrentUser"), New System.Data.Common.DataColumnMapping("DateAccessed", "DateAccessed"), New System.Data.Common.DataColumnMapping("NoofProfiles", "NoofProfiles"), New System.Data.Common.DataColumnMapping("NoofTests", "NoofTests"), New System.Data.Common.DataColumnMapping("NoofCollectedTests", "NoofCollectedTests"), New System.Data.Common.DataColumnMapping("NoofReceivedTests", "NoofReceivedTests"), New System.Data.Common.DataColumnMapping("NoofCompletedTests", "NoofCompletedTests"), New System.Data.Common.DataColumnMapping("NoofProcessedTests", "NoofProcessedTests"), New System.Data.Common.DataColumnMapping("NoofCertifiedTests", "NoofCertifiedTests"), New System.Data.Common.DataColumnMapping("NoofAmendedTests", "NoofAmendedTests"), New System.Data.Common.DataColumnMapping("NoofDeletedTests", "NoofDeletedTests"), New System.Data.Common.DataColumnMapping("isProcessed", "isProcessed"), New System.Data.Common.DataColumnMapping("isCertified", "isCertified"), New System.Data.Common.DataColumnMapping("isCompleted", "isCompleted"), New System.Data.Common.DataColumnMapping("isSignOff", "isSignOff"), New System.Data.Common.DataColumnMapping("OrderStatus", "OrderStatus"), New System.Data.Common.DataColumnMapping("OrderedBy", "OrderedBy"), New System.Data.Common.DataColumnMapping("OrderedByUserID", "OrderedByUserID"), New System.Data.Common.DataColumnMapping("isDateCollectedBasedOnProfile", "isDateCollectedBasedOnProfile"), New System.Data.Common.DataColumnMapping("isDateReceivedBasedOnProfile", "isDateReceivedBasedOnProfile"), New System.Data.Common.DataColumnMapping("isPriorityCodeBasedOnProfile", "isPriorityCodeBasedOnProfile"), New System.Data.Common.DataColumnMapping("OrderStatusFlag", "OrderStatusFlag"), New System.Data.Common.DataColumnMapping("OrderedByLoginName", "OrderedByLoginName"), New System.Data.Common.DataColumnMapping("DoctorDefaultReportPrinterID", "DoctorDefaultReportPrinterID"), New System.Data.Common.DataColumnMapping("isDoctorDefaultReportPrinterDisabled", "isDoctorDefaultReportPrinterDisabled"), New System.Data.Common.DataColumnMapping("DoctorPrinterName", "DoctorPrinterName"), New System.Data.Common.DataColumnMapping("DoctorPrinterPath", "DoctorPrinterPath"), New System.Data.Common.DataColumnMapping("isDoctorPrinterDisabled", "isDoctorPrinterDisabled"), New System.Data.Common.DataColumnMapping("LocationDefaultReportPrinterID", "LocationDefaultReportPrinterID"), New System.Data.Common.DataColumnMapping("isLocationDefaultReportPrinterDisabled", "isLocationDefaultReportPrinterDisabled"), New System.Data.Common.DataColumnMapping("LocationPrinterName", "LocationPrinterName"), New System.Data.Common.DataColumnMapping("isLocationPrinterDisabled", "isLocationPrinterDisabled"), New System.Data.Common.DataColumnMapping("LocationPrinterPath", "LocationPrinterPath"), New System.Data.Common.DataColumnMapping("DepartmentDefaultReportPrinterID", "DepartmentDefaultReportPrinterID"), New System.Data.Common.DataColumnMapping("isDepartmentDefaultReportPrinterDisabled", "isDepartmentDefaultReportPrinterDisabled"), New System.Data.Common.DataColumnMapping("DepartmentPrinterName", "DepartmentPrinterName"), New System.Data.Common.DataColumnMapping("isDepartmentPrinterDisabled", "isDepartmentPrinterDisabled"), New System.Data.Common.DataColumnMapping("DepartmentPrinterPath", "DepartmentPrinterPath"), New System.Data.Common.DataColumnMapping("isDisabled", "isDisabled"), New System.Data.Common.DataColumnMapping("Age", "Age"), New System.Data.Common.DataColumnMapping("Gender", "Gender"), New System.Data.Common.DataColumnMapping("DOB", "DOB"), New System.Data.Common.DataColumnMapping("LabRemarks", "LabRemarks"), New System.Data.Common.DataColumnMapping("ImageID", "ImageID"), New System.Data.Common.DataColumnMapping("DeletedReason", "DeletedReason"), New System.Data.Common.DataColumnMapping("BodySite", "BodySite"), New System.Data.Common.DataColumnMapping("SpecimenType", "SpecimenType"), New System.Data.Common.DataColumnMapping("SpecimenCode", "SpecimenCode"), New System.Data.Common.DataColumnMapping("BodysiteCode", "BodysiteCode"), New System.Data.Common.DataColumnMapping("Antimicrobial1", "Antimicrobial1"), New System.Data.Common.DataColumnMapping("Antimicrobial2", "Antimicrobial2"), New System.Data.Common.DataColumnMapping("Antimicrobial3", "Antimicrobial3"), New System.Data.Common.DataColumnMapping("SetupBy", "SetupBy"), New System.Data.Common.DataColumnMapping("DateSetup", "DateSetup"), New System.Data.Common.DataColumnMapping("DepartmentType", "DepartmentType"), New System.Data.Common.DataColumnMapping("isBilled", "isBilled")})})
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "INSERT INTO vwUSR_GetPatientOrders(PrintThis, AccessionNum1, AccessionNum2, Patie" & _
        "ntID, OrderID, PatientName, PrimaryID, SecondaryID, Julian, Department, Sequence" & _
        ", DoctorID, DoctorLoginName, DoctorName, LocationCode, Location, ChargeCode, Cha" & _
        "rgeName, DateOrdered, PriorityCode, PriorityName, Comment, DateCollected, Collec" & _
        "tedBy, CollectedByLoginName, CollectedByUserID, DateReceived, ReceivedBy, Receiv" & _
        "edByLoginName, ReceivedByUserID, isBuffer, CurrentUser, DateAccessed, NoofProfil" & _
        "es, NoofTests, NoofCollectedTests, NoofReceivedTests, NoofCompletedTests, NoofPr" & _
        "ocessedTests, NoofCertifiedTests, NoofAmendedTests, NoofDeletedTests, isProcesse" & _
        "d, isCertified, isCompleted, isSignOff, OrderStatus, OrderedBy, OrderedByUserID," & _
        " isDateCollectedBasedOnProfile, isDateReceivedBasedOnProfile, isPriorityCodeBase" & _
        "dOnProfile, OrderStatusFlag, OrderedByLoginName, DoctorDefaultReportPrinterID, i" & _
        "sDoctorDefaultReportPrinterDisabled, DoctorPrinterName, DoctorPrinterPath, isDoc" & _
        "torPrinterDisabled, LocationDefaultReportPrinterID, isLocationDefaultReportPrint" & _
        "erDisabled, LocationPrinterName, isLocationPrinterDisabled, LocationPrinterPath," & _
        " DepartmentDefaultReportPrinterID, isDepartmentDefaultReportPrinterDisabled, Depa" & _
        "rtmentPrinterName, isDepartmentPrinterDisabled, DepartmentPrinterPath, isDisabled" & _
        ", Age, Gender, DOB, LabRemarks, ImageID, DeletedReason, BodySite, SpecimenType, S" & _
        "pecimenCode, BodysiteCode, Antimicrobial1, Antimicrobial2, Antimicrobial3, SetupB" & _
        "y, DateSetup, DepartmentType, isBilled) VALUES (@PrintThis, @AccessionNum1, @Acc" & _
        "essionNum2, @PatientID, @OrderID, @PatientName, @PrimaryID, @SecondaryID, @Julia" & _
        "n, @Department, @Sequence, @DoctorID, @DoctorLoginName, @DoctorName, @LocationC" & _
        "ode, @Location, @ChargeCode, @ChargeName, @DateOrdered, @PriorityCode, @Priorit" & _
        "yName, @Comment, @DateCollected, @CollectedBy, @CollectedByLoginName, @Collected" & _
        "ByUserID, @DateReceived, @ReceivedBy, @ReceivedByLoginName, @ReceivedByUserID, @" & _
        "isBuffer, @CurrentUser, @DateAccessed, @NoofProfiles, @NoofTests, @NoofCollected" & _
        "Tests, @NoofReceivedTests, @NoofCompletedTests, @NoofProcessedTests, @NoofCertif" & _
        "iedTests, @NoofAmendedTests, @NoofDeletedTests, @isProcessed, @isCertified, @isC" & _
        "ompleted, @isSignOff, @OrderStatus, @OrderedBy, @OrderedByUserID, @isDateCollect" & _
        "edBasedOnProfile, @isDateReceivedBasedOnProfile, @isPriorityCodeBasedOnProfile, " & _
        "@OrderStatusFlag, @OrderedByLoginName, @DoctorDefaultReportPrinterID, @isDoctorD" & _
        "efaultReportPrinterDisabled, @DoctorPrinterName, @DoctorPrinterPath, @isDoctorPr" & _
        "interDisabled, @LocationDefaultReportPrinterID, @isLocationDefaultReportPrinterD" & _
        "isabled, @LocationPrinterName, @isLocationPrinterDisabled, @LocationPrinterPath," & _
        " @DepartmentDefaultReportPrinterID, @isDepartmentDefaultReportPrinterDisabled, @D" & _
        "epartmentPrinterName, @isDepartmentPrinterDisabled, @DepartmentPrinterPath, @isDi" & _
        "sabled, @Age, @Gender, @DOB, @LabRemarks, @ImageID, @DeletedReason, @BodySite, @S" & _
        "pecimenType, @SpecimenCode, @BodysiteCode, @Antimicrobial1, @Antimicrobial2, @Ant" & _
        "imicrobial3, @SetupBy, @DateSetup, @DepartmentType, @isBilled); SELECT PrintThis," & _
        " AccessionNum1, AccessionNum2, PatientID, OrderID, PatientName, PrimaryID, Second" & _
        "aryID, Julian, Department, Sequence, DoctorID, DoctorLoginName, DoctorName, Locat" & _
        "ionCode, Location, ChargeCode, ChargeName, DateOrdered, PriorityCode, PriorityNam" & _
        "e, Comment, DateCollected, CollectedBy, CollectedByLoginName, CollectedByUserID, " & _
        "DateReceived, ReceivedBy, ReceivedByLoginName, ReceivedByUserID, isBuffer, Curren" & _
        "tUser, DateAccessed, NoofProfiles, NoofTests, NoofCollectedTests, NoofReceivedTes" & _
        "ts, NoofCompletedTests, NoofProcessedTests, NoofCertifiedTests, NoofAmendedTests," & _
        " NoofDeletedTests, isProcessed, isCertified, isCompleted, isSignOff, OrderStatus," & _
        " OrderedBy, OrderedByUserID, isDateCollectedBasedOnProfile, isDateReceivedBasedOn" & _
        "Profile, isPriorityCodeBasedOnProfile, OrderStatusFlag, OrderedByLoginName, Docto" & _
        "rDefaultReportPrinterID, isDoctorDefaultReportPrinterDisabled, DoctorPrinterName," & _
        " DoctorPrinterPath, isDoctorPrinterDisabled, LocationDefaultReportPrinterID, isLo" & _
        "cationDefaultReportPrinterDisabled, LocationPrinterName, isLocationPrinterDisable" & _
        "d, LocationPrinterPath, DepartmentDefaultReportPrinterID, isDepartmentDefaultRepo" & _
        "rtPrinterDisabled, DepartmentPrinterName, isDepartmentPrinterDisabled, Department" & _
        "PrinterPath, isDisabled, Age, Gender, DOB, LabRemarks, ImageID, DeletedReason, Bo" & _
        "dySite, SpecimenType, SpecimenCode, BodysiteCode, Antimicrobial1, Antimicrobial2," & _
        " Antimicrobial3, SetupBy, DateSetup, DepartmentType, isBilled FROM vwUSR_GetPatie" & _
        "ntOrders"
        Me.SqlInsertCommand1.Connection = Me.SqlConnection1
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@PrintThis", System.Data.SqlDbType.Bit, 1, "PrintThis"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AccessionNum1", System.Data.SqlDbType.VarChar, 50, "AccessionNum1"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AccessionNum2", System.Data.SqlDbType.VarChar, 50, "AccessionNum2"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@PatientID", System.Data.SqlDbType.Int, 4, "PatientID"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@OrderID", System.Data.SqlDbType.Int, 4, "OrderID"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@PatientName", System.Data.SqlDbType.NVarChar, 255, "PatientName"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@PrimaryID", System.Data.SqlDbType.NVarChar, 50, "PrimaryID"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@SecondaryID", System.Data.SqlDbType.NVarChar, 50, "SecondaryID"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Julian", System.Data.SqlDbType.SmallInt, 2, "Julian"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Department", System.Data.SqlDbType.VarChar, 2, "Department"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Sequence", System.Data.SqlDbType.SmallInt, 2, "Sequence"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DoctorID", System.Data.SqlDbType.Int, 4, "DoctorID"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DoctorLoginName", System.Data.SqlDbType.NVarChar, 20, "DoctorLoginName"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DoctorName", System.Data.SqlDbType.NVarChar, 50, "DoctorName"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LocationCode", System.Data.SqlDbType.VarChar, 10, "LocationCode"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Location", System.Data.SqlDbType.NVarChar, 50, "Location"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ChargeCode", System.Data.SqlDbType.VarChar, 20, "ChargeCode"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ChargeName", System.Data.SqlDbType.NVarChar, 50, "ChargeName"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DateOrdered", System.Data.SqlDbType.DateTime, 8, "DateOrdered"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@PriorityCode", System.Data.SqlDbType.VarChar, 10, "PriorityCode"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@PriorityName", System.Data.SqlDbType.NVarChar, 50, "PriorityName"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Comment", System.Data.SqlDbType.NVarChar, 4000, "Comment"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DateCollected", System.Data.SqlDbType.DateTime, 8, "DateCollected"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CollectedBy", System.Data.SqlDbType.NVarChar, 50, "CollectedBy"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CollectedByLoginName", System.Data.SqlDbType.NVarChar, 20, "CollectedByLoginName"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CollectedByUserID", System.Data.SqlDbType.Int, 4, "CollectedByUserID"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DateReceived", System.Data.SqlDbType.DateTime, 8, "DateReceived"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ReceivedBy", System.Data.SqlDbType.NVarChar, 50, "ReceivedBy"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ReceivedByLoginName", System.Data.SqlDbType.NVarChar, 20, "ReceivedByLoginName"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ReceivedByUserID", System.Data.SqlDbType.Int, 4, "ReceivedByUserID"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@isBuffer", System.Data.SqlDbType.Bit, 1, "isBuffer"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CurrentUser", System.Data.SqlDbType.Int, 4, "CurrentUser"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DateAccessed", System.Data.SqlDbType.DateTime, 8, "DateAccessed"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@NoofProfiles", System.Data.SqlDbType.Int, 4, "NoofProfiles"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@NoofTests", System.Data.SqlDbType.Int, 4, "NoofTests"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@NoofCollectedTests", System.Data.SqlDbType.Int, 4, "NoofCollectedTests"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@NoofReceivedTests", System.Data.SqlDbType.Int, 4, "NoofReceivedTests"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@NoofCompletedTests", System.Data.SqlDbType.Int, 4, "NoofCompletedTests"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@NoofProcessedTests", System.Data.SqlDbType.Int, 4, "NoofProcessedTests"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@NoofCertifiedTests", System.Data.SqlDbType.Int, 4, "NoofCertifiedTests"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@NoofAmendedTests", System.Data.SqlDbType.Int, 4, "NoofAmendedTests"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@NoofDeletedTests", System.Data.SqlDbType.Int, 4, "NoofDeletedTests"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@isProcessed", System.Data.SqlDbType.Bit, 1, "isProcessed"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@isCertified", System.Data.SqlDbType.Bit, 1, "isCertified"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@isCompleted", System.Data.SqlDbType.Bit, 1, "isCompleted"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@isSignOff", System.Data.SqlDbType.Bit, 1, "isSignOff"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@OrderStatus", System.Data.SqlDbType.NVarChar, 50, "OrderStatus"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@OrderedBy", System.Data.SqlDbType.NVarChar, 50, "OrderedBy"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@OrderedByUserID", System.Data.SqlDbType.Int, 4, "OrderedByUserID"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@isDateCollectedBasedOnProfile", System.Data.SqlDbType.Bit, 1, "isDateCollectedBasedOnProfile"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@isDateReceivedBasedOnProfile", System.Data.SqlDbType.Bit, 1, "isDateReceivedBasedOnProfile"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@isPriorityCodeBasedOnProfile", System.Data.SqlDbType.Bit, 1, "isPriorityCodeBasedOnProfile"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@OrderStatusFlag", System.Data.SqlDbType.VarChar, 50, "OrderStatusFlag"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@OrderedByLoginName", System.Data.SqlDbType.NVarChar, 20, "OrderedByLoginName"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DoctorDefaultReportPrinterID", System.Data.SqlDbType.Int, 4, "DoctorDefaultReportPrinterID"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@isDoctorDefaultReportPrinterDisabled", System.Data.SqlDbType.Bit, 1, "isDoctorDefaultReportPrinterDisabled"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DoctorPrinterName", System.Data.SqlDbType.NVarChar, 50, "DoctorPrinterName"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DoctorPrinterPath", System.Data.SqlDbType.NVarChar, 103, "DoctorPrinterPath"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@isDoctorPrinterDisabled", System.Data.SqlDbType.Bit, 1, "isDoctorPrinterDisabled"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LocationDefaultReportPrinterID", System.Data.SqlDbType.Int, 4, "LocationDefaultReportPrinterID"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@isLocationDefaultReportPrinterDisabled", System.Data.SqlDbType.Bit, 1, "isLocationDefaultReportPrinterDisabled"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LocationPrinterName", System.Data.SqlDbType.NVarChar, 50, "LocationPrinterName"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@isLocationPrinterDisabled", System.Data.SqlDbType.Bit, 1, "isLocationPrinterDisabled"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LocationPrinterPath", System.Data.SqlDbType.NVarChar, 103, "LocationPrinterPath"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DepartmentDefaultReportPrinterID", System.Data.SqlDbType.Int, 4, "DepartmentDefaultReportPrinterID"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@isDepartmentDefaultReportPrinterDisabled", System.Data.SqlDbType.Bit, 1, "isDepartmentDefaultReportPrinterDisabled"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DepartmentPrinterName", System.Data.SqlDbType.NVarChar, 50, "DepartmentPrinterName"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@isDepartmentPrinterDisabled", System.Data.SqlDbType.Bit, 1, "isDepartmentPrinterDisabled"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DepartmentPrinterPath", System.Data.SqlDbType.NVarChar, 103, "DepartmentPrinterPath"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@isDisabled", System.Data.SqlDbType.Bit, 1, "isDisabled"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Age", System.Data.SqlDbType.Int, 4, "Age"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Gender", System.Data.SqlDbType.NVarChar, 50, "Gender"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DOB", System.Data.SqlDbType.DateTime, 8, "DOB"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LabRemarks", System.Data.SqlDbType.NVarChar, 4000, "LabRemarks"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ImageID", System.Data.SqlDbType.Int, 4, "ImageID"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DeletedReason", System.Data.SqlDbType.NVarChar, 4000, "DeletedReason"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@BodySite", System.Data.SqlDbType.NVarChar, 50, "BodySite"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@SpecimenType", System.Data.SqlDbType.NVarChar, 50, "SpecimenType"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@SpecimenCode", System.Data.SqlDbType.VarChar, 10, "SpecimenCode"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@BodysiteCode", System.Data.SqlDbType.VarChar, 10, "BodysiteCode"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Antimicrobial1", System.Data.SqlDbType.VarChar, 10, "Antimicrobial1"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Antimicrobial2", System.Data.SqlDbType.VarChar, 10, "Antimicrobial2"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Antimicrobial3", System.Data.SqlDbType.VarChar, 10, "Antimicrobial3"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@SetupBy", System.Data.SqlDbType.Int, 4, "SetupBy"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DateSetup", System.Data.SqlDbType.DateTime, 8, "DateSetup"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DepartmentType", System.Data.SqlDbType.VarChar, 2, "DepartmentType"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@isBilled", System.Data.SqlDbType.Bit, 1, "isBilled"))
        '
        'SqlConnection1
        '
        Me.SqlConnection1.ConnectionString = "workstation id=workstation.example;packet size=4096;user id=sa;data source=dbserver.example;persist secu" & _
        "rity info=False;initial catalog=solvotec_lite"
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "SELECT PrintThis, AccessionNum1, AccessionNum2, PatientID, OrderID, PatientName," & _
        " PrimaryID, SecondaryID, Julian, Department, Sequence, DoctorID, DoctorLoginName" & _
        ", DoctorName, LocationCode, Location, ChargeCode, ChargeName, DateOrdered, Prior" & _
        "ityCode, PriorityName, Comment, DateCollected, CollectedBy, CollectedByLoginName" & _
        ", CollectedByUserID, DateReceived, ReceivedBy, ReceivedByLoginName, ReceivedByUs" & _
        "erID, isBuffer, CurrentUser, DateAccessed, NoofProfiles, NoofTests, NoofCollected" & _
        "Tests, NoofReceivedTests, NoofCompletedTests, NoofProcessedTests, NoofCertifiedTe" & _
        "sts, NoofAmendedTests, NoofDeletedTests, isProcessed, isCertified, isCompleted, " & _
        "isSignOff, OrderStatus, OrderedBy, OrderedByUserID, isDateCollectedBasedOnProfile" & _
        ", isDateReceivedBasedOnProfile, isPriorityCodeBasedOnProfile, OrderStatusFlag, O" & _
        "rderedByLoginName, DoctorDefaultReportPrinterID, isDoctorDefaultReportPrinterDis" & _
        "abled, DoctorPrinterName, DoctorPrinterPath, isDoctorPrinterDisabled, LocationDef" & _
        "aultReportPrinterID, isLocationDefaultReportPrinterDisabled, LocationPrinterName" & _
        ", isLocationPrinterDisabled, LocationPrinterPath, DepartmentDefaultReportPrinterI" & _
        "D, isDepartmentDefaultReportPrinterDisabled, DepartmentPrinterName, isDepartmentP" & _
        "rinterDisabled, DepartmentPrinterPath, isDisabled, Age, Gender, DOB, LabRemarks, " & _
        "ImageID, DeletedReason, BodySite, SpecimenType, SpecimenCode, BodysiteCode, Antim" & _
        "icrobial1, Antimicrobial2, Antimicrobial3, SetupBy, DateSetup, DepartmentType, is" & _
        "Billed FROM vwUSR_GetPatientOrders"
        Me.SqlSelectCommand1.Connection = Me.SqlConnection1
        '
        'Form1
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.TabControl1)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "Form1"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        CType(Me.GridGroupingControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.GridGroupingControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
