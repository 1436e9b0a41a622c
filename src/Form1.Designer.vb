<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits DevComponents.DotNetBar.Office2007Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.CheckBoxX1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX2 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxX6 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX5 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX4 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX3 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxX13 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX12 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX10 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX11 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxX9 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX7 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX8 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxX16 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX14 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX15 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxX17 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX18 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX19 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxX20 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX21 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX22 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxX28 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX27 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX26 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX25 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX23 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX24 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX29 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.GroupPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.SuspendLayout()
        '
        'CheckBoxX1
        '
        '
        '
        '
        Me.CheckBoxX1.BackgroundStyle.Class = ""
        Me.CheckBoxX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX1.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX1.CheckValueChecked = ""
        Me.CheckBoxX1.CheckValueIndeterminate = ""
        Me.CheckBoxX1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxX1.Location = New System.Drawing.Point(6, 19)
        Me.CheckBoxX1.Name = "CheckBoxX1"
        Me.CheckBoxX1.Size = New System.Drawing.Size(100, 23)
        Me.CheckBoxX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX1.TabIndex = 0
        Me.CheckBoxX1.Text = "Sky FM"
        '
        'CheckBoxX2
        '
        '
        '
        '
        Me.CheckBoxX2.BackgroundStyle.Class = ""
        Me.CheckBoxX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX2.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX2.CheckValueChecked = ""
        Me.CheckBoxX2.CheckValueIndeterminate = ""
        Me.CheckBoxX2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxX2.Location = New System.Drawing.Point(6, 48)
        Me.CheckBoxX2.Name = "CheckBoxX2"
        Me.CheckBoxX2.Size = New System.Drawing.Size(100, 23)
        Me.CheckBoxX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX2.TabIndex = 1
        Me.CheckBoxX2.Text = "RockRadio1"
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX1.Location = New System.Drawing.Point(212, 17)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1.TabIndex = 2
        Me.ButtonX1.Text = "Reset All"
        '
        'GroupPanel1
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.ButtonX2)
        Me.GroupPanel1.Controls.Add(Me.GroupBox8)
        Me.GroupPanel1.Controls.Add(Me.GroupBox7)
        Me.GroupPanel1.Controls.Add(Me.GroupBox6)
        Me.GroupPanel1.Controls.Add(Me.GroupBox5)
        Me.GroupPanel1.Controls.Add(Me.GroupBox4)
        Me.GroupPanel1.Controls.Add(Me.GroupBox3)
        Me.GroupPanel1.Controls.Add(Me.GroupBox2)
        Me.GroupPanel1.Controls.Add(Me.GroupBox1)
        Me.GroupPanel1.Controls.Add(Me.ButtonX1)
        Me.GroupPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel1.Location = New System.Drawing.Point(0, 0)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(729, 406)
        Me.GroupPanel1.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderBottomWidth = 1
        Me.GroupPanel1.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderLeftWidth = 1
        Me.GroupPanel1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderRightWidth = 1
        Me.GroupPanel1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderTopWidth = 1
        Me.GroupPanel1.Style.Class = ""
        Me.GroupPanel1.Style.CornerDiameter = 4
        Me.GroupPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel1.StyleMouseDown.Class = ""
        Me.GroupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.StyleMouseOver.Class = ""
        Me.GroupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.TabIndex = 3
        Me.GroupPanel1.Text = "Choose the default station!"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.CheckBoxX6)
        Me.GroupBox1.Controls.Add(Me.CheckBoxX5)
        Me.GroupBox1.Controls.Add(Me.CheckBoxX4)
        Me.GroupBox1.Controls.Add(Me.CheckBoxX3)
        Me.GroupBox1.Controls.Add(Me.CheckBoxX1)
        Me.GroupBox1.Controls.Add(Me.CheckBoxX2)
        Me.GroupBox1.Location = New System.Drawing.Point(24, 45)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(151, 202)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Rock"
        '
        'CheckBoxX6
        '
        '
        '
        '
        Me.CheckBoxX6.BackgroundStyle.Class = ""
        Me.CheckBoxX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX6.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX6.CheckValueChecked = ""
        Me.CheckBoxX6.CheckValueIndeterminate = ""
        Me.CheckBoxX6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxX6.Location = New System.Drawing.Point(6, 164)
        Me.CheckBoxX6.Name = "CheckBoxX6"
        Me.CheckBoxX6.Size = New System.Drawing.Size(100, 23)
        Me.CheckBoxX6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX6.TabIndex = 5
        Me.CheckBoxX6.Text = "181.fm"
        '
        'CheckBoxX5
        '
        '
        '
        '
        Me.CheckBoxX5.BackgroundStyle.Class = ""
        Me.CheckBoxX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX5.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX5.CheckValueChecked = ""
        Me.CheckBoxX5.CheckValueIndeterminate = ""
        Me.CheckBoxX5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxX5.Location = New System.Drawing.Point(6, 135)
        Me.CheckBoxX5.Name = "CheckBoxX5"
        Me.CheckBoxX5.Size = New System.Drawing.Size(100, 23)
        Me.CheckBoxX5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX5.TabIndex = 4
        Me.CheckBoxX5.Text = "AAN CLASSIC ROCK"
        '
        'CheckBoxX4
        '
        '
        '
        '
        Me.CheckBoxX4.BackgroundStyle.Class = ""
        Me.CheckBoxX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX4.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX4.CheckValueChecked = ""
        Me.CheckBoxX4.CheckValueIndeterminate = ""
        Me.CheckBoxX4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxX4.Location = New System.Drawing.Point(6, 106)
        Me.CheckBoxX4.Name = "CheckBoxX4"
        Me.CheckBoxX4.Size = New System.Drawing.Size(133, 23)
        Me.CheckBoxX4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX4.TabIndex = 3
        Me.CheckBoxX4.Text = "AMPED FM CLASSIC ROCK"
        '
        'CheckBoxX3
        '
        '
        '
        '
        Me.CheckBoxX3.BackgroundStyle.Class = ""
        Me.CheckBoxX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX3.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX3.CheckValueChecked = ""
        Me.CheckBoxX3.CheckValueIndeterminate = ""
        Me.CheckBoxX3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxX3.Location = New System.Drawing.Point(6, 77)
        Me.CheckBoxX3.Name = "CheckBoxX3"
        Me.CheckBoxX3.Size = New System.Drawing.Size(100, 23)
        Me.CheckBoxX3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX3.TabIndex = 2
        Me.CheckBoxX3.Text = "ROCKY FM"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.CheckBoxX13)
        Me.GroupBox2.Controls.Add(Me.CheckBoxX12)
        Me.GroupBox2.Controls.Add(Me.CheckBoxX10)
        Me.GroupBox2.Controls.Add(Me.CheckBoxX11)
        Me.GroupBox2.Location = New System.Drawing.Point(181, 46)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(176, 129)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Pop"
        '
        'CheckBoxX13
        '
        '
        '
        '
        Me.CheckBoxX13.BackgroundStyle.Class = ""
        Me.CheckBoxX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX13.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX13.CheckValueChecked = ""
        Me.CheckBoxX13.CheckValueIndeterminate = ""
        Me.CheckBoxX13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxX13.Location = New System.Drawing.Point(6, 106)
        Me.CheckBoxX13.Name = "CheckBoxX13"
        Me.CheckBoxX13.Size = New System.Drawing.Size(133, 23)
        Me.CheckBoxX13.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX13.TabIndex = 3
        Me.CheckBoxX13.Text = "Atlantic Sound Factory"
        '
        'CheckBoxX12
        '
        '
        '
        '
        Me.CheckBoxX12.BackgroundStyle.Class = ""
        Me.CheckBoxX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX12.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX12.CheckValueChecked = ""
        Me.CheckBoxX12.CheckValueIndeterminate = ""
        Me.CheckBoxX12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxX12.Location = New System.Drawing.Point(6, 77)
        Me.CheckBoxX12.Name = "CheckBoxX12"
        Me.CheckBoxX12.Size = New System.Drawing.Size(100, 23)
        Me.CheckBoxX12.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX12.TabIndex = 2
        Me.CheckBoxX12.Text = "Kink ClassX"
        '
        'CheckBoxX10
        '
        '
        '
        '
        Me.CheckBoxX10.BackgroundStyle.Class = ""
        Me.CheckBoxX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX10.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX10.CheckValueChecked = ""
        Me.CheckBoxX10.CheckValueIndeterminate = ""
        Me.CheckBoxX10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxX10.Location = New System.Drawing.Point(6, 19)
        Me.CheckBoxX10.Name = "CheckBoxX10"
        Me.CheckBoxX10.Size = New System.Drawing.Size(100, 23)
        Me.CheckBoxX10.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX10.TabIndex = 0
        Me.CheckBoxX10.Text = "A-1 Radio"
        '
        'CheckBoxX11
        '
        '
        '
        '
        Me.CheckBoxX11.BackgroundStyle.Class = ""
        Me.CheckBoxX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX11.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX11.CheckValueChecked = ""
        Me.CheckBoxX11.CheckValueIndeterminate = ""
        Me.CheckBoxX11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxX11.Location = New System.Drawing.Point(6, 48)
        Me.CheckBoxX11.Name = "CheckBoxX11"
        Me.CheckBoxX11.Size = New System.Drawing.Size(167, 23)
        Me.CheckBoxX11.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX11.TabIndex = 1
        Me.CheckBoxX11.Text = "Mason Dixon Generation 80s"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.CheckBoxX9)
        Me.GroupBox3.Controls.Add(Me.CheckBoxX7)
        Me.GroupBox3.Controls.Add(Me.CheckBoxX8)
        Me.GroupBox3.Location = New System.Drawing.Point(24, 253)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(151, 100)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Country"
        '
        'CheckBoxX9
        '
        '
        '
        '
        Me.CheckBoxX9.BackgroundStyle.Class = ""
        Me.CheckBoxX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX9.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX9.CheckValueChecked = ""
        Me.CheckBoxX9.CheckValueIndeterminate = ""
        Me.CheckBoxX9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxX9.Location = New System.Drawing.Point(6, 77)
        Me.CheckBoxX9.Name = "CheckBoxX9"
        Me.CheckBoxX9.Size = New System.Drawing.Size(100, 23)
        Me.CheckBoxX9.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX9.TabIndex = 2
        Me.CheckBoxX9.Text = "ActiveRadio.US"
        '
        'CheckBoxX7
        '
        '
        '
        '
        Me.CheckBoxX7.BackgroundStyle.Class = ""
        Me.CheckBoxX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX7.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX7.CheckValueChecked = ""
        Me.CheckBoxX7.CheckValueIndeterminate = ""
        Me.CheckBoxX7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxX7.Location = New System.Drawing.Point(6, 19)
        Me.CheckBoxX7.Name = "CheckBoxX7"
        Me.CheckBoxX7.Size = New System.Drawing.Size(100, 23)
        Me.CheckBoxX7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX7.TabIndex = 0
        Me.CheckBoxX7.Text = "COUNTRY 108"
        '
        'CheckBoxX8
        '
        '
        '
        '
        Me.CheckBoxX8.BackgroundStyle.Class = ""
        Me.CheckBoxX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX8.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX8.CheckValueChecked = ""
        Me.CheckBoxX8.CheckValueIndeterminate = ""
        Me.CheckBoxX8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxX8.Location = New System.Drawing.Point(6, 48)
        Me.CheckBoxX8.Name = "CheckBoxX8"
        Me.CheckBoxX8.Size = New System.Drawing.Size(167, 23)
        Me.CheckBoxX8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX8.TabIndex = 1
        Me.CheckBoxX8.Text = "AMPED FM COUNTRY"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.CheckBoxX16)
        Me.GroupBox4.Controls.Add(Me.CheckBoxX14)
        Me.GroupBox4.Controls.Add(Me.CheckBoxX15)
        Me.GroupBox4.Location = New System.Drawing.Point(181, 181)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(176, 114)
        Me.GroupBox4.TabIndex = 6
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Jazz"
        '
        'CheckBoxX16
        '
        '
        '
        '
        Me.CheckBoxX16.BackgroundStyle.Class = ""
        Me.CheckBoxX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX16.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX16.CheckValueChecked = ""
        Me.CheckBoxX16.CheckValueIndeterminate = ""
        Me.CheckBoxX16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxX16.Location = New System.Drawing.Point(6, 77)
        Me.CheckBoxX16.Name = "CheckBoxX16"
        Me.CheckBoxX16.Size = New System.Drawing.Size(100, 23)
        Me.CheckBoxX16.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX16.TabIndex = 2
        Me.CheckBoxX16.Text = "The Penthouse"
        '
        'CheckBoxX14
        '
        '
        '
        '
        Me.CheckBoxX14.BackgroundStyle.Class = ""
        Me.CheckBoxX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX14.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX14.CheckValueChecked = ""
        Me.CheckBoxX14.CheckValueIndeterminate = ""
        Me.CheckBoxX14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxX14.Location = New System.Drawing.Point(6, 19)
        Me.CheckBoxX14.Name = "CheckBoxX14"
        Me.CheckBoxX14.Size = New System.Drawing.Size(100, 23)
        Me.CheckBoxX14.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX14.TabIndex = 0
        Me.CheckBoxX14.Text = "Radio Jazz"
        '
        'CheckBoxX15
        '
        '
        '
        '
        Me.CheckBoxX15.BackgroundStyle.Class = ""
        Me.CheckBoxX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX15.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX15.CheckValueChecked = ""
        Me.CheckBoxX15.CheckValueIndeterminate = ""
        Me.CheckBoxX15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxX15.Location = New System.Drawing.Point(6, 48)
        Me.CheckBoxX15.Name = "CheckBoxX15"
        Me.CheckBoxX15.Size = New System.Drawing.Size(167, 23)
        Me.CheckBoxX15.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX15.TabIndex = 1
        Me.CheckBoxX15.Text = "KCSM Jazz91"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.CheckBoxX17)
        Me.GroupBox5.Controls.Add(Me.CheckBoxX18)
        Me.GroupBox5.Controls.Add(Me.CheckBoxX19)
        Me.GroupBox5.Location = New System.Drawing.Point(365, 46)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(150, 128)
        Me.GroupBox5.TabIndex = 7
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Dance"
        '
        'CheckBoxX17
        '
        '
        '
        '
        Me.CheckBoxX17.BackgroundStyle.Class = ""
        Me.CheckBoxX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX17.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX17.CheckValueChecked = ""
        Me.CheckBoxX17.CheckValueIndeterminate = ""
        Me.CheckBoxX17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxX17.Location = New System.Drawing.Point(6, 19)
        Me.CheckBoxX17.Name = "CheckBoxX17"
        Me.CheckBoxX17.Size = New System.Drawing.Size(100, 23)
        Me.CheckBoxX17.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX17.TabIndex = 2
        Me.CheckBoxX17.Text = "ENERGY FM"
        '
        'CheckBoxX18
        '
        '
        '
        '
        Me.CheckBoxX18.BackgroundStyle.Class = ""
        Me.CheckBoxX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX18.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX18.CheckValueChecked = ""
        Me.CheckBoxX18.CheckValueIndeterminate = ""
        Me.CheckBoxX18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxX18.Location = New System.Drawing.Point(6, 48)
        Me.CheckBoxX18.Name = "CheckBoxX18"
        Me.CheckBoxX18.Size = New System.Drawing.Size(100, 23)
        Me.CheckBoxX18.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX18.TabIndex = 0
        Me.CheckBoxX18.Text = "maXdance"
        '
        'CheckBoxX19
        '
        '
        '
        '
        Me.CheckBoxX19.BackgroundStyle.Class = ""
        Me.CheckBoxX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX19.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX19.CheckValueChecked = ""
        Me.CheckBoxX19.CheckValueIndeterminate = ""
        Me.CheckBoxX19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxX19.Location = New System.Drawing.Point(6, 77)
        Me.CheckBoxX19.Name = "CheckBoxX19"
        Me.CheckBoxX19.Size = New System.Drawing.Size(122, 23)
        Me.CheckBoxX19.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX19.TabIndex = 1
        Me.CheckBoxX19.Text = "Tonik Radio Ireland"
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.CheckBoxX20)
        Me.GroupBox6.Controls.Add(Me.CheckBoxX21)
        Me.GroupBox6.Controls.Add(Me.CheckBoxX22)
        Me.GroupBox6.Location = New System.Drawing.Point(365, 181)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(153, 118)
        Me.GroupBox6.TabIndex = 8
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Classical"
        '
        'CheckBoxX20
        '
        '
        '
        '
        Me.CheckBoxX20.BackgroundStyle.Class = ""
        Me.CheckBoxX20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX20.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX20.CheckValueChecked = ""
        Me.CheckBoxX20.CheckValueIndeterminate = ""
        Me.CheckBoxX20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxX20.Location = New System.Drawing.Point(6, 19)
        Me.CheckBoxX20.Name = "CheckBoxX20"
        Me.CheckBoxX20.Size = New System.Drawing.Size(109, 23)
        Me.CheckBoxX20.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX20.TabIndex = 2
        Me.CheckBoxX20.Text = "CLASSICAL 102"
        '
        'CheckBoxX21
        '
        '
        '
        '
        Me.CheckBoxX21.BackgroundStyle.Class = ""
        Me.CheckBoxX21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX21.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX21.CheckValueChecked = ""
        Me.CheckBoxX21.CheckValueIndeterminate = ""
        Me.CheckBoxX21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxX21.Location = New System.Drawing.Point(6, 48)
        Me.CheckBoxX21.Name = "CheckBoxX21"
        Me.CheckBoxX21.Size = New System.Drawing.Size(100, 23)
        Me.CheckBoxX21.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX21.TabIndex = 0
        Me.CheckBoxX21.Text = "Blue FM"
        '
        'CheckBoxX22
        '
        '
        '
        '
        Me.CheckBoxX22.BackgroundStyle.Class = ""
        Me.CheckBoxX22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX22.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX22.CheckValueChecked = ""
        Me.CheckBoxX22.CheckValueIndeterminate = ""
        Me.CheckBoxX22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxX22.Location = New System.Drawing.Point(6, 77)
        Me.CheckBoxX22.Name = "CheckBoxX22"
        Me.CheckBoxX22.Size = New System.Drawing.Size(144, 23)
        Me.CheckBoxX22.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX22.TabIndex = 1
        Me.CheckBoxX22.Text = "Classical Music Archives"
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox7.Controls.Add(Me.CheckBoxX28)
        Me.GroupBox7.Controls.Add(Me.CheckBoxX27)
        Me.GroupBox7.Controls.Add(Me.CheckBoxX26)
        Me.GroupBox7.Controls.Add(Me.CheckBoxX25)
        Me.GroupBox7.Controls.Add(Me.CheckBoxX23)
        Me.GroupBox7.Controls.Add(Me.CheckBoxX24)
        Me.GroupBox7.Location = New System.Drawing.Point(521, 46)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(151, 202)
        Me.GroupBox7.TabIndex = 9
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Assorted"
        '
        'CheckBoxX28
        '
        '
        '
        '
        Me.CheckBoxX28.BackgroundStyle.Class = ""
        Me.CheckBoxX28.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX28.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX28.CheckValueChecked = ""
        Me.CheckBoxX28.CheckValueIndeterminate = ""
        Me.CheckBoxX28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxX28.Location = New System.Drawing.Point(6, 164)
        Me.CheckBoxX28.Name = "CheckBoxX28"
        Me.CheckBoxX28.Size = New System.Drawing.Size(133, 23)
        Me.CheckBoxX28.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX28.TabIndex = 5
        Me.CheckBoxX28.Text = "XFM London (Default)"
        '
        'CheckBoxX27
        '
        '
        '
        '
        Me.CheckBoxX27.BackgroundStyle.Class = ""
        Me.CheckBoxX27.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX27.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX27.CheckValueChecked = ""
        Me.CheckBoxX27.CheckValueIndeterminate = ""
        Me.CheckBoxX27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxX27.Location = New System.Drawing.Point(6, 135)
        Me.CheckBoxX27.Name = "CheckBoxX27"
        Me.CheckBoxX27.Size = New System.Drawing.Size(100, 23)
        Me.CheckBoxX27.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX27.TabIndex = 4
        Me.CheckBoxX27.Text = "Christmas"
        '
        'CheckBoxX26
        '
        '
        '
        '
        Me.CheckBoxX26.BackgroundStyle.Class = ""
        Me.CheckBoxX26.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX26.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX26.CheckValueChecked = ""
        Me.CheckBoxX26.CheckValueIndeterminate = ""
        Me.CheckBoxX26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxX26.Location = New System.Drawing.Point(6, 106)
        Me.CheckBoxX26.Name = "CheckBoxX26"
        Me.CheckBoxX26.Size = New System.Drawing.Size(133, 23)
        Me.CheckBoxX26.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX26.TabIndex = 3
        Me.CheckBoxX26.Text = "Mozart Forever!"
        '
        'CheckBoxX25
        '
        '
        '
        '
        Me.CheckBoxX25.BackgroundStyle.Class = ""
        Me.CheckBoxX25.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX25.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX25.CheckValueChecked = ""
        Me.CheckBoxX25.CheckValueIndeterminate = ""
        Me.CheckBoxX25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxX25.Location = New System.Drawing.Point(6, 77)
        Me.CheckBoxX25.Name = "CheckBoxX25"
        Me.CheckBoxX25.Size = New System.Drawing.Size(100, 23)
        Me.CheckBoxX25.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX25.TabIndex = 2
        Me.CheckBoxX25.Text = "Zen Radio"
        '
        'CheckBoxX23
        '
        '
        '
        '
        Me.CheckBoxX23.BackgroundStyle.Class = ""
        Me.CheckBoxX23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX23.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX23.CheckValueChecked = ""
        Me.CheckBoxX23.CheckValueIndeterminate = ""
        Me.CheckBoxX23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxX23.Location = New System.Drawing.Point(6, 19)
        Me.CheckBoxX23.Name = "CheckBoxX23"
        Me.CheckBoxX23.Size = New System.Drawing.Size(100, 23)
        Me.CheckBoxX23.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX23.TabIndex = 0
        Me.CheckBoxX23.Text = "Elvis Presley"
        '
        'CheckBoxX24
        '
        '
        '
        '
        Me.CheckBoxX24.BackgroundStyle.Class = ""
        Me.CheckBoxX24.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX24.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX24.CheckValueChecked = ""
        Me.CheckBoxX24.CheckValueIndeterminate = ""
        Me.CheckBoxX24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxX24.Location = New System.Drawing.Point(6, 48)
        Me.CheckBoxX24.Name = "CheckBoxX24"
        Me.CheckBoxX24.Size = New System.Drawing.Size(100, 23)
        Me.CheckBoxX24.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX24.TabIndex = 1
        Me.CheckBoxX24.Text = "The Beatles"
        '
        'CheckBoxX29
        '
        '
        '
        '
        Me.CheckBoxX29.BackgroundStyle.Class = ""
        Me.CheckBoxX29.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX29.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX29.CheckValueChecked = ""
        Me.CheckBoxX29.CheckValueIndeterminate = ""
        Me.CheckBoxX29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBoxX29.Location = New System.Drawing.Point(6, 18)
        Me.CheckBoxX29.Name = "CheckBoxX29"
        Me.CheckBoxX29.Size = New System.Drawing.Size(117, 23)
        Me.CheckBoxX29.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX29.TabIndex = 10
        Me.CheckBoxX29.Text = "No default station"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.CheckBoxX29)
        Me.GroupBox8.Location = New System.Drawing.Point(524, 252)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(148, 47)
        Me.GroupBox8.TabIndex = 11
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Other"
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX2.Location = New System.Drawing.Point(443, 17)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX2.TabIndex = 0
        Me.ButtonX2.Text = "Default"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(729, 406)
        Me.Controls.Add(Me.GroupPanel1)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "Station Options"
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CheckBoxX1 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX2 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxX6 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX5 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX4 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX3 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxX13 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX12 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX10 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX11 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxX9 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX7 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX8 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxX16 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX14 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX15 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxX17 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX18 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX19 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxX20 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX21 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX22 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxX28 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX27 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX26 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX25 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX23 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX24 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxX29 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX

End Class
