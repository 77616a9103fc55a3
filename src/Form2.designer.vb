<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.numericInterval = New System.Windows.Forms.NumericUpDown()
        Me.numericWindows = New System.Windows.Forms.NumericUpDown()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.comboBackground = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TabControl3 = New System.Windows.Forms.TabControl()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.comboTextureFilter = New System.Windows.Forms.ComboBox()
        Me.buttonColorKey = New System.Windows.Forms.Button()
        Me.checkUpdate = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.numericUpdateInterval = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.scrollOpacity = New System.Windows.Forms.TrackBar()
        Me.scrollBackOpacity = New System.Windows.Forms.TrackBar()
        Me.trackTrailPercent = New System.Windows.Forms.TrackBar()
        Me.checkTrail = New System.Windows.Forms.CheckBox()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.checkStack = New System.Windows.Forms.CheckBox()
        Me.checkFasterRotation = New System.Windows.Forms.CheckBox()
        Me.numericMainFrames = New System.Windows.Forms.NumericUpDown()
        Me.numericMoveFrames = New System.Windows.Forms.NumericUpDown()
        Me.numericFPS = New System.Windows.Forms.NumericUpDown()
        Me.checkSmoothMain = New System.Windows.Forms.CheckBox()
        Me.checkSmoothMove = New System.Windows.Forms.CheckBox()
        Me.checkReverse = New System.Windows.Forms.CheckBox()
        Me.checkTopDesk = New System.Windows.Forms.CheckBox()
        Me.comboModifier = New System.Windows.Forms.ComboBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.numericPosX = New System.Windows.Forms.NumericUpDown()
        Me.numericPosY = New System.Windows.Forms.NumericUpDown()
        Me.numericPosZ = New System.Windows.Forms.NumericUpDown()
        Me.numericCamY = New System.Windows.Forms.NumericUpDown()
        Me.numericCamX = New System.Windows.Forms.NumericUpDown()
        Me.numericDist = New System.Windows.Forms.NumericUpDown()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.numericPov = New System.Windows.Forms.NumericUpDown()
        Me.numericShiftX = New System.Windows.Forms.NumericUpDown()
        Me.numericShiftY = New System.Windows.Forms.NumericUpDown()
        Me.numericShiftXQ = New System.Windows.Forms.NumericUpDown()
        Me.numericShiftYQ = New System.Windows.Forms.NumericUpDown()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.comboThumbnailPos = New System.Windows.Forms.ComboBox()
        Me.numericThumbnailSize = New System.Windows.Forms.NumericUpDown()
        Me.checkThumbnailFade = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.checkThumbnail = New System.Windows.Forms.CheckBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.trackFBOBlur = New System.Windows.Forms.TrackBar()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.buttonBgColor = New System.Windows.Forms.Button()
        Me.textBgImage = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.trackBrightness = New System.Windows.Forms.TrackBar()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.cdlg = New System.Windows.Forms.ColorDialog()
        Me.odlg = New System.Windows.Forms.OpenFileDialog()
        Me.sdlg = New System.Windows.Forms.SaveFileDialog()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.numericInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericWindows, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl3.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.numericUpdateInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.scrollOpacity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.scrollBackOpacity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trackTrailPercent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.numericMainFrames, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericMoveFrames, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericFPS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        CType(Me.numericPosX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericPosY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericPosZ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericCamY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericCamX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericDist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericPov, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericShiftX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericShiftY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericShiftXQ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericShiftYQ, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        CType(Me.numericThumbnailSize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.trackFBOBlur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trackBrightness, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AccessibleDescription = Nothing
        Me.FlowLayoutPanel1.AccessibleName = Nothing
        resources.ApplyResources(Me.FlowLayoutPanel1, "FlowLayoutPanel1")
        Me.FlowLayoutPanel1.BackgroundImage = Nothing
        Me.FlowLayoutPanel1.Controls.Add(Me.Button1)
        Me.FlowLayoutPanel1.Controls.Add(Me.Button2)
        Me.FlowLayoutPanel1.Font = Nothing
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.ToolTip1.SetToolTip(Me.FlowLayoutPanel1, resources.GetString("FlowLayoutPanel1.ToolTip"))
        '
        'Button1
        '
        Me.Button1.AccessibleDescription = Nothing
        Me.Button1.AccessibleName = Nothing
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.BackgroundImage = Nothing
        Me.Button1.Font = Nothing
        Me.Button1.Name = "Button1"
        Me.ToolTip1.SetToolTip(Me.Button1, resources.GetString("Button1.ToolTip"))
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.AccessibleDescription = Nothing
        Me.Button2.AccessibleName = Nothing
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.BackgroundImage = Nothing
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Font = Nothing
        Me.Button2.Name = "Button2"
        Me.ToolTip1.SetToolTip(Me.Button2, resources.GetString("Button2.ToolTip"))
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AccessibleDescription = Nothing
        Me.Label6.AccessibleName = Nothing
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.AutoEllipsis = True
        Me.Label6.Font = Nothing
        Me.Label6.Name = "Label6"
        Me.ToolTip1.SetToolTip(Me.Label6, resources.GetString("Label6.ToolTip"))
        '
        'Label9
        '
        Me.Label9.AccessibleDescription = Nothing
        Me.Label9.AccessibleName = Nothing
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.AutoEllipsis = True
        Me.Label9.Font = Nothing
        Me.Label9.Name = "Label9"
        Me.ToolTip1.SetToolTip(Me.Label9, resources.GetString("Label9.ToolTip"))
        '
        'Label7
        '
        Me.Label7.AccessibleDescription = Nothing
        Me.Label7.AccessibleName = Nothing
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.AutoEllipsis = True
        Me.Label7.Font = Nothing
        Me.Label7.Name = "Label7"
        Me.ToolTip1.SetToolTip(Me.Label7, resources.GetString("Label7.ToolTip"))
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = Nothing
        Me.Label1.AccessibleName = Nothing
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.AutoEllipsis = True
        Me.Label1.Font = Nothing
        Me.Label1.Name = "Label1"
        Me.ToolTip1.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = Nothing
        Me.Label2.AccessibleName = Nothing
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.AutoEllipsis = True
        Me.Label2.Font = Nothing
        Me.Label2.Name = "Label2"
        Me.ToolTip1.SetToolTip(Me.Label2, resources.GetString("Label2.ToolTip"))
        '
        'Label11
        '
        Me.Label11.AccessibleDescription = Nothing
        Me.Label11.AccessibleName = Nothing
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.AutoEllipsis = True
        Me.Label11.Font = Nothing
        Me.Label11.Name = "Label11"
        Me.ToolTip1.SetToolTip(Me.Label11, resources.GetString("Label11.ToolTip"))
        '
        'Label12
        '
        Me.Label12.AccessibleDescription = Nothing
        Me.Label12.AccessibleName = Nothing
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.AutoEllipsis = True
        Me.Label12.Font = Nothing
        Me.Label12.Name = "Label12"
        Me.ToolTip1.SetToolTip(Me.Label12, resources.GetString("Label12.ToolTip"))
        '
        'Label23
        '
        Me.Label23.AccessibleDescription = Nothing
        Me.Label23.AccessibleName = Nothing
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Font = Nothing
        Me.Label23.Name = "Label23"
        Me.ToolTip1.SetToolTip(Me.Label23, resources.GetString("Label23.ToolTip"))
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = Nothing
        Me.Label3.AccessibleName = Nothing
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.AutoEllipsis = True
        Me.Label3.Font = Nothing
        Me.Label3.Name = "Label3"
        Me.ToolTip1.SetToolTip(Me.Label3, resources.GetString("Label3.ToolTip"))
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = Nothing
        Me.Label4.AccessibleName = Nothing
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.AutoEllipsis = True
        Me.Label4.Font = Nothing
        Me.Label4.Name = "Label4"
        Me.ToolTip1.SetToolTip(Me.Label4, resources.GetString("Label4.ToolTip"))
        '
        'Label5
        '
        Me.Label5.AccessibleDescription = Nothing
        Me.Label5.AccessibleName = Nothing
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.AutoEllipsis = True
        Me.Label5.Font = Nothing
        Me.Label5.Name = "Label5"
        Me.ToolTip1.SetToolTip(Me.Label5, resources.GetString("Label5.ToolTip"))
        '
        'Label18
        '
        Me.Label18.AccessibleDescription = Nothing
        Me.Label18.AccessibleName = Nothing
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Font = Nothing
        Me.Label18.Name = "Label18"
        Me.ToolTip1.SetToolTip(Me.Label18, resources.GetString("Label18.ToolTip"))
        '
        'Label16
        '
        Me.Label16.AccessibleDescription = Nothing
        Me.Label16.AccessibleName = Nothing
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.AutoEllipsis = True
        Me.Label16.Font = Nothing
        Me.Label16.Name = "Label16"
        Me.ToolTip1.SetToolTip(Me.Label16, resources.GetString("Label16.ToolTip"))
        '
        'Label15
        '
        Me.Label15.AccessibleDescription = Nothing
        Me.Label15.AccessibleName = Nothing
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.AutoEllipsis = True
        Me.Label15.Font = Nothing
        Me.Label15.Name = "Label15"
        Me.ToolTip1.SetToolTip(Me.Label15, resources.GetString("Label15.ToolTip"))
        '
        'Label14
        '
        Me.Label14.AccessibleDescription = Nothing
        Me.Label14.AccessibleName = Nothing
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.AutoEllipsis = True
        Me.Label14.Font = Nothing
        Me.Label14.Name = "Label14"
        Me.ToolTip1.SetToolTip(Me.Label14, resources.GetString("Label14.ToolTip"))
        '
        'Label17
        '
        Me.Label17.AccessibleDescription = Nothing
        Me.Label17.AccessibleName = Nothing
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Font = Nothing
        Me.Label17.Name = "Label17"
        Me.ToolTip1.SetToolTip(Me.Label17, resources.GetString("Label17.ToolTip"))
        '
        'Label19
        '
        Me.Label19.AccessibleDescription = Nothing
        Me.Label19.AccessibleName = Nothing
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Font = Nothing
        Me.Label19.Name = "Label19"
        Me.ToolTip1.SetToolTip(Me.Label19, resources.GetString("Label19.ToolTip"))
        '
        'numericInterval
        '
        Me.numericInterval.AccessibleDescription = Nothing
        Me.numericInterval.AccessibleName = Nothing
        resources.ApplyResources(Me.numericInterval, "numericInterval")
        Me.numericInterval.DecimalPlaces = 2
        Me.numericInterval.Font = Nothing
        Me.numericInterval.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numericInterval.Name = "numericInterval"
        Me.ToolTip1.SetToolTip(Me.numericInterval, resources.GetString("numericInterval.ToolTip"))
        '
        'numericWindows
        '
        Me.numericWindows.AccessibleDescription = Nothing
        Me.numericWindows.AccessibleName = Nothing
        resources.ApplyResources(Me.numericWindows, "numericWindows")
        Me.numericWindows.Font = Nothing
        Me.numericWindows.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numericWindows.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numericWindows.Name = "numericWindows"
        Me.ToolTip1.SetToolTip(Me.numericWindows, resources.GetString("numericWindows.ToolTip"))
        Me.numericWindows.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label24
        '
        Me.Label24.AccessibleDescription = Nothing
        Me.Label24.AccessibleName = Nothing
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Font = Nothing
        Me.Label24.Name = "Label24"
        Me.ToolTip1.SetToolTip(Me.Label24, resources.GetString("Label24.ToolTip"))
        '
        'Label26
        '
        Me.Label26.AccessibleDescription = Nothing
        Me.Label26.AccessibleName = Nothing
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.Font = Nothing
        Me.Label26.Name = "Label26"
        Me.ToolTip1.SetToolTip(Me.Label26, resources.GetString("Label26.ToolTip"))
        '
        'Label27
        '
        Me.Label27.AccessibleDescription = Nothing
        Me.Label27.AccessibleName = Nothing
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.Font = Nothing
        Me.Label27.Name = "Label27"
        Me.ToolTip1.SetToolTip(Me.Label27, resources.GetString("Label27.ToolTip"))
        '
        'Label28
        '
        Me.Label28.AccessibleDescription = Nothing
        Me.Label28.AccessibleName = Nothing
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.Font = Nothing
        Me.Label28.Name = "Label28"
        Me.ToolTip1.SetToolTip(Me.Label28, resources.GetString("Label28.ToolTip"))
        '
        'Label29
        '
        Me.Label29.AccessibleDescription = Nothing
        Me.Label29.AccessibleName = Nothing
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.Font = Nothing
        Me.Label29.Name = "Label29"
        Me.ToolTip1.SetToolTip(Me.Label29, resources.GetString("Label29.ToolTip"))
        '
        'Label30
        '
        Me.Label30.AccessibleDescription = Nothing
        Me.Label30.AccessibleName = Nothing
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.Font = Nothing
        Me.Label30.Name = "Label30"
        Me.ToolTip1.SetToolTip(Me.Label30, resources.GetString("Label30.ToolTip"))
        '
        'Label35
        '
        Me.Label35.AccessibleDescription = Nothing
        Me.Label35.AccessibleName = Nothing
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.Font = Nothing
        Me.Label35.Name = "Label35"
        Me.ToolTip1.SetToolTip(Me.Label35, resources.GetString("Label35.ToolTip"))
        '
        'Label8
        '
        Me.Label8.AccessibleDescription = Nothing
        Me.Label8.AccessibleName = Nothing
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Font = Nothing
        Me.Label8.Name = "Label8"
        Me.ToolTip1.SetToolTip(Me.Label8, resources.GetString("Label8.ToolTip"))
        '
        'Label32
        '
        Me.Label32.AccessibleDescription = Nothing
        Me.Label32.AccessibleName = Nothing
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.Font = Nothing
        Me.Label32.Name = "Label32"
        Me.ToolTip1.SetToolTip(Me.Label32, resources.GetString("Label32.ToolTip"))
        '
        'Label33
        '
        Me.Label33.AccessibleDescription = Nothing
        Me.Label33.AccessibleName = Nothing
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.Font = Nothing
        Me.Label33.Name = "Label33"
        Me.ToolTip1.SetToolTip(Me.Label33, resources.GetString("Label33.ToolTip"))
        '
        'Label34
        '
        Me.Label34.AccessibleDescription = Nothing
        Me.Label34.AccessibleName = Nothing
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.Font = Nothing
        Me.Label34.Name = "Label34"
        Me.ToolTip1.SetToolTip(Me.Label34, resources.GetString("Label34.ToolTip"))
        '
        'Label31
        '
        Me.Label31.AccessibleDescription = Nothing
        Me.Label31.AccessibleName = Nothing
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.Font = Nothing
        Me.Label31.Name = "Label31"
        Me.ToolTip1.SetToolTip(Me.Label31, resources.GetString("Label31.ToolTip"))
        '
        'comboBackground
        '
        Me.comboBackground.AccessibleDescription = Nothing
        Me.comboBackground.AccessibleName = Nothing
        resources.ApplyResources(Me.comboBackground, "comboBackground")
        Me.comboBackground.BackgroundImage = Nothing
        Me.comboBackground.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBackground.Font = Nothing
        Me.comboBackground.FormattingEnabled = True
        Me.comboBackground.Items.AddRange(New Object() {resources.GetString("comboBackground.Items"), resources.GetString("comboBackground.Items1"), resources.GetString("comboBackground.Items2"), resources.GetString("comboBackground.Items3")})
        Me.comboBackground.Name = "comboBackground"
        Me.ToolTip1.SetToolTip(Me.comboBackground, resources.GetString("comboBackground.ToolTip"))
        '
        'Label36
        '
        Me.Label36.AccessibleDescription = Nothing
        Me.Label36.AccessibleName = Nothing
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.Font = Nothing
        Me.Label36.Name = "Label36"
        Me.ToolTip1.SetToolTip(Me.Label36, resources.GetString("Label36.ToolTip"))
        '
        'Button3
        '
        Me.Button3.AccessibleDescription = Nothing
        Me.Button3.AccessibleName = Nothing
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.BackgroundImage = Nothing
        Me.Button3.Font = Nothing
        Me.Button3.Name = "Button3"
        Me.ToolTip1.SetToolTip(Me.Button3, resources.GetString("Button3.ToolTip"))
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.AccessibleDescription = Nothing
        Me.Label39.AccessibleName = Nothing
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.Font = Nothing
        Me.Label39.Name = "Label39"
        Me.ToolTip1.SetToolTip(Me.Label39, resources.GetString("Label39.ToolTip"))
        '
        'Label40
        '
        Me.Label40.AccessibleDescription = Nothing
        Me.Label40.AccessibleName = Nothing
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.Font = Nothing
        Me.Label40.Name = "Label40"
        Me.ToolTip1.SetToolTip(Me.Label40, resources.GetString("Label40.ToolTip"))
        '
        'TabControl3
        '
        Me.TabControl3.AccessibleDescription = Nothing
        Me.TabControl3.AccessibleName = Nothing
        resources.ApplyResources(Me.TabControl3, "TabControl3")
        Me.TabControl3.BackgroundImage = Nothing
        Me.TabControl3.Controls.Add(Me.TabPage5)
        Me.TabControl3.Controls.Add(Me.TabPage6)
        Me.TabControl3.Controls.Add(Me.TabPage1)
        Me.TabControl3.Controls.Add(Me.TabPage2)
        Me.TabControl3.Controls.Add(Me.TabPage3)
        Me.TabControl3.Controls.Add(Me.TabPage4)
        Me.TabControl3.Font = Nothing
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.ToolTip1.SetToolTip(Me.TabControl3, resources.GetString("TabControl3.ToolTip"))
        '
        'TabPage5
        '
        Me.TabPage5.AccessibleDescription = Nothing
        Me.TabPage5.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage5, "TabPage5")
        Me.TabPage5.BackgroundImage = Nothing
        Me.TabPage5.Controls.Add(Me.TableLayoutPanel1)
        Me.TabPage5.Font = Nothing
        Me.TabPage5.Name = "TabPage5"
        Me.ToolTip1.SetToolTip(Me.TabPage5, resources.GetString("TabPage5.ToolTip"))
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AccessibleDescription = Nothing
        Me.TableLayoutPanel1.AccessibleName = Nothing
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.BackgroundImage = Nothing
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.comboTextureFilter, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.buttonColorKey, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label11, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.checkUpdate, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label12, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 1, 3)
        Me.TableLayoutPanel1.Font = Nothing
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.ToolTip1.SetToolTip(Me.TableLayoutPanel1, resources.GetString("TableLayoutPanel1.ToolTip"))
        '
        'comboTextureFilter
        '
        Me.comboTextureFilter.AccessibleDescription = Nothing
        Me.comboTextureFilter.AccessibleName = Nothing
        resources.ApplyResources(Me.comboTextureFilter, "comboTextureFilter")
        Me.comboTextureFilter.BackgroundImage = Nothing
        Me.comboTextureFilter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboTextureFilter.Font = Nothing
        Me.comboTextureFilter.FormattingEnabled = True
        Me.comboTextureFilter.Items.AddRange(New Object() {resources.GetString("comboTextureFilter.Items"), resources.GetString("comboTextureFilter.Items1"), resources.GetString("comboTextureFilter.Items2"), resources.GetString("comboTextureFilter.Items3"), resources.GetString("comboTextureFilter.Items4")})
        Me.comboTextureFilter.Name = "comboTextureFilter"
        Me.ToolTip1.SetToolTip(Me.comboTextureFilter, resources.GetString("comboTextureFilter.ToolTip"))
        '
        'buttonColorKey
        '
        Me.buttonColorKey.AccessibleDescription = Nothing
        Me.buttonColorKey.AccessibleName = Nothing
        resources.ApplyResources(Me.buttonColorKey, "buttonColorKey")
        Me.buttonColorKey.BackColor = System.Drawing.Color.Fuchsia
        Me.buttonColorKey.BackgroundImage = Nothing
        Me.buttonColorKey.Font = Nothing
        Me.buttonColorKey.Name = "buttonColorKey"
        Me.ToolTip1.SetToolTip(Me.buttonColorKey, resources.GetString("buttonColorKey.ToolTip"))
        Me.buttonColorKey.UseVisualStyleBackColor = False
        '
        'checkUpdate
        '
        Me.checkUpdate.AccessibleDescription = Nothing
        Me.checkUpdate.AccessibleName = Nothing
        resources.ApplyResources(Me.checkUpdate, "checkUpdate")
        Me.checkUpdate.BackgroundImage = Nothing
        Me.checkUpdate.Font = Nothing
        Me.checkUpdate.Name = "checkUpdate"
        Me.ToolTip1.SetToolTip(Me.checkUpdate, resources.GetString("checkUpdate.ToolTip"))
        Me.checkUpdate.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.AccessibleDescription = Nothing
        Me.Panel1.AccessibleName = Nothing
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.BackgroundImage = Nothing
        Me.Panel1.Controls.Add(Me.numericUpdateInterval)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Font = Nothing
        Me.Panel1.Name = "Panel1"
        Me.ToolTip1.SetToolTip(Me.Panel1, resources.GetString("Panel1.ToolTip"))
        '
        'numericUpdateInterval
        '
        Me.numericUpdateInterval.AccessibleDescription = Nothing
        Me.numericUpdateInterval.AccessibleName = Nothing
        resources.ApplyResources(Me.numericUpdateInterval, "numericUpdateInterval")
        Me.numericUpdateInterval.Font = Nothing
        Me.numericUpdateInterval.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numericUpdateInterval.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numericUpdateInterval.Name = "numericUpdateInterval"
        Me.ToolTip1.SetToolTip(Me.numericUpdateInterval, resources.GetString("numericUpdateInterval.ToolTip"))
        Me.numericUpdateInterval.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label13
        '
        Me.Label13.AccessibleDescription = Nothing
        Me.Label13.AccessibleName = Nothing
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Font = Nothing
        Me.Label13.Name = "Label13"
        Me.ToolTip1.SetToolTip(Me.Label13, resources.GetString("Label13.ToolTip"))
        '
        'TabPage6
        '
        Me.TabPage6.AccessibleDescription = Nothing
        Me.TabPage6.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage6, "TabPage6")
        Me.TabPage6.BackgroundImage = Nothing
        Me.TabPage6.Controls.Add(Me.TableLayoutPanel3)
        Me.TabPage6.Font = Nothing
        Me.TabPage6.Name = "TabPage6"
        Me.ToolTip1.SetToolTip(Me.TabPage6, resources.GetString("TabPage6.ToolTip"))
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.AccessibleDescription = Nothing
        Me.TableLayoutPanel3.AccessibleName = Nothing
        resources.ApplyResources(Me.TableLayoutPanel3, "TableLayoutPanel3")
        Me.TableLayoutPanel3.BackgroundImage = Nothing
        Me.TableLayoutPanel3.Controls.Add(Me.Label9, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label23, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.scrollOpacity, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.scrollBackOpacity, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label35, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label8, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.trackTrailPercent, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.checkTrail, 1, 2)
        Me.TableLayoutPanel3.Font = Nothing
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.ToolTip1.SetToolTip(Me.TableLayoutPanel3, resources.GetString("TableLayoutPanel3.ToolTip"))
        '
        'scrollOpacity
        '
        Me.scrollOpacity.AccessibleDescription = Nothing
        Me.scrollOpacity.AccessibleName = Nothing
        resources.ApplyResources(Me.scrollOpacity, "scrollOpacity")
        Me.scrollOpacity.BackgroundImage = Nothing
        Me.scrollOpacity.Font = Nothing
        Me.scrollOpacity.LargeChange = 64
        Me.scrollOpacity.Maximum = 255
        Me.scrollOpacity.Name = "scrollOpacity"
        Me.scrollOpacity.SmallChange = 16
        Me.scrollOpacity.TickFrequency = 16
        Me.scrollOpacity.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.ToolTip1.SetToolTip(Me.scrollOpacity, resources.GetString("scrollOpacity.ToolTip"))
        '
        'scrollBackOpacity
        '
        Me.scrollBackOpacity.AccessibleDescription = Nothing
        Me.scrollBackOpacity.AccessibleName = Nothing
        resources.ApplyResources(Me.scrollBackOpacity, "scrollBackOpacity")
        Me.scrollBackOpacity.BackgroundImage = Nothing
        Me.scrollBackOpacity.Font = Nothing
        Me.scrollBackOpacity.LargeChange = 64
        Me.scrollBackOpacity.Maximum = 255
        Me.scrollBackOpacity.Name = "scrollBackOpacity"
        Me.scrollBackOpacity.SmallChange = 16
        Me.scrollBackOpacity.TickFrequency = 16
        Me.scrollBackOpacity.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.ToolTip1.SetToolTip(Me.scrollBackOpacity, resources.GetString("scrollBackOpacity.ToolTip"))
        '
        'trackTrailPercent
        '
        Me.trackTrailPercent.AccessibleDescription = Nothing
        Me.trackTrailPercent.AccessibleName = Nothing
        resources.ApplyResources(Me.trackTrailPercent, "trackTrailPercent")
        Me.trackTrailPercent.BackgroundImage = Nothing
        Me.trackTrailPercent.Font = Nothing
        Me.trackTrailPercent.LargeChange = 64
        Me.trackTrailPercent.Maximum = 255
        Me.trackTrailPercent.Name = "trackTrailPercent"
        Me.trackTrailPercent.SmallChange = 16
        Me.trackTrailPercent.TickFrequency = 16
        Me.trackTrailPercent.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.ToolTip1.SetToolTip(Me.trackTrailPercent, resources.GetString("trackTrailPercent.ToolTip"))
        '
        'checkTrail
        '
        Me.checkTrail.AccessibleDescription = Nothing
        Me.checkTrail.AccessibleName = Nothing
        resources.ApplyResources(Me.checkTrail, "checkTrail")
        Me.checkTrail.BackgroundImage = Nothing
        Me.checkTrail.Font = Nothing
        Me.checkTrail.Name = "checkTrail"
        Me.ToolTip1.SetToolTip(Me.checkTrail, resources.GetString("checkTrail.ToolTip"))
        Me.checkTrail.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.AccessibleDescription = Nothing
        Me.TabPage1.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.BackgroundImage = Nothing
        Me.TabPage1.Controls.Add(Me.TableLayoutPanel2)
        Me.TabPage1.Font = Nothing
        Me.TabPage1.Name = "TabPage1"
        Me.ToolTip1.SetToolTip(Me.TabPage1, resources.GetString("TabPage1.ToolTip"))
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.AccessibleDescription = Nothing
        Me.TableLayoutPanel2.AccessibleName = Nothing
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.BackgroundImage = Nothing
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.checkStack, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.checkFasterRotation, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label3, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label4, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label5, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.numericMainFrames, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.numericMoveFrames, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.numericFPS, 1, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Label24, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.checkSmoothMain, 1, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.checkSmoothMove, 1, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.Label30, 0, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.checkReverse, 1, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.Label39, 0, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.checkTopDesk, 1, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.Label40, 0, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.comboModifier, 1, 10)
        Me.TableLayoutPanel2.Font = Nothing
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.ToolTip1.SetToolTip(Me.TableLayoutPanel2, resources.GetString("TableLayoutPanel2.ToolTip"))
        '
        'checkStack
        '
        Me.checkStack.AccessibleDescription = Nothing
        Me.checkStack.AccessibleName = Nothing
        resources.ApplyResources(Me.checkStack, "checkStack")
        Me.checkStack.BackgroundImage = Nothing
        Me.checkStack.Font = Nothing
        Me.checkStack.Name = "checkStack"
        Me.ToolTip1.SetToolTip(Me.checkStack, resources.GetString("checkStack.ToolTip"))
        Me.checkStack.UseVisualStyleBackColor = True
        '
        'checkFasterRotation
        '
        Me.checkFasterRotation.AccessibleDescription = Nothing
        Me.checkFasterRotation.AccessibleName = Nothing
        resources.ApplyResources(Me.checkFasterRotation, "checkFasterRotation")
        Me.checkFasterRotation.BackgroundImage = Nothing
        Me.checkFasterRotation.Font = Nothing
        Me.checkFasterRotation.Name = "checkFasterRotation"
        Me.ToolTip1.SetToolTip(Me.checkFasterRotation, resources.GetString("checkFasterRotation.ToolTip"))
        Me.checkFasterRotation.UseVisualStyleBackColor = True
        '
        'numericMainFrames
        '
        Me.numericMainFrames.AccessibleDescription = Nothing
        Me.numericMainFrames.AccessibleName = Nothing
        resources.ApplyResources(Me.numericMainFrames, "numericMainFrames")
        Me.numericMainFrames.Font = Nothing
        Me.numericMainFrames.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numericMainFrames.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numericMainFrames.Name = "numericMainFrames"
        Me.ToolTip1.SetToolTip(Me.numericMainFrames, resources.GetString("numericMainFrames.ToolTip"))
        Me.numericMainFrames.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numericMoveFrames
        '
        Me.numericMoveFrames.AccessibleDescription = Nothing
        Me.numericMoveFrames.AccessibleName = Nothing
        resources.ApplyResources(Me.numericMoveFrames, "numericMoveFrames")
        Me.numericMoveFrames.Font = Nothing
        Me.numericMoveFrames.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numericMoveFrames.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numericMoveFrames.Name = "numericMoveFrames"
        Me.ToolTip1.SetToolTip(Me.numericMoveFrames, resources.GetString("numericMoveFrames.ToolTip"))
        Me.numericMoveFrames.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numericFPS
        '
        Me.numericFPS.AccessibleDescription = Nothing
        Me.numericFPS.AccessibleName = Nothing
        resources.ApplyResources(Me.numericFPS, "numericFPS")
        Me.numericFPS.Font = Nothing
        Me.numericFPS.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numericFPS.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numericFPS.Name = "numericFPS"
        Me.ToolTip1.SetToolTip(Me.numericFPS, resources.GetString("numericFPS.ToolTip"))
        Me.numericFPS.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'checkSmoothMain
        '
        Me.checkSmoothMain.AccessibleDescription = Nothing
        Me.checkSmoothMain.AccessibleName = Nothing
        resources.ApplyResources(Me.checkSmoothMain, "checkSmoothMain")
        Me.checkSmoothMain.BackgroundImage = Nothing
        Me.checkSmoothMain.Font = Nothing
        Me.checkSmoothMain.Name = "checkSmoothMain"
        Me.ToolTip1.SetToolTip(Me.checkSmoothMain, resources.GetString("checkSmoothMain.ToolTip"))
        Me.checkSmoothMain.UseVisualStyleBackColor = True
        '
        'checkSmoothMove
        '
        Me.checkSmoothMove.AccessibleDescription = Nothing
        Me.checkSmoothMove.AccessibleName = Nothing
        resources.ApplyResources(Me.checkSmoothMove, "checkSmoothMove")
        Me.checkSmoothMove.BackgroundImage = Nothing
        Me.checkSmoothMove.Font = Nothing
        Me.checkSmoothMove.Name = "checkSmoothMove"
        Me.ToolTip1.SetToolTip(Me.checkSmoothMove, resources.GetString("checkSmoothMove.ToolTip"))
        Me.checkSmoothMove.UseVisualStyleBackColor = True
        '
        'checkReverse
        '
        Me.checkReverse.AccessibleDescription = Nothing
        Me.checkReverse.AccessibleName = Nothing
        resources.ApplyResources(Me.checkReverse, "checkReverse")
        Me.checkReverse.BackgroundImage = Nothing
        Me.checkReverse.Font = Nothing
        Me.checkReverse.Name = "checkReverse"
        Me.ToolTip1.SetToolTip(Me.checkReverse, resources.GetString("checkReverse.ToolTip"))
        Me.checkReverse.UseVisualStyleBackColor = True
        '
        'checkTopDesk
        '
        Me.checkTopDesk.AccessibleDescription = Nothing
        Me.checkTopDesk.AccessibleName = Nothing
        resources.ApplyResources(Me.checkTopDesk, "checkTopDesk")
        Me.checkTopDesk.BackgroundImage = Nothing
        Me.checkTopDesk.Font = Nothing
        Me.checkTopDesk.Name = "checkTopDesk"
        Me.ToolTip1.SetToolTip(Me.checkTopDesk, resources.GetString("checkTopDesk.ToolTip"))
        Me.checkTopDesk.UseVisualStyleBackColor = True
        '
        'comboModifier
        '
        Me.comboModifier.AccessibleDescription = Nothing
        Me.comboModifier.AccessibleName = Nothing
        resources.ApplyResources(Me.comboModifier, "comboModifier")
        Me.comboModifier.BackgroundImage = Nothing
        Me.comboModifier.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboModifier.Font = Nothing
        Me.comboModifier.FormattingEnabled = True
        Me.comboModifier.Items.AddRange(New Object() {resources.GetString("comboModifier.Items"), resources.GetString("comboModifier.Items1"), resources.GetString("comboModifier.Items2"), resources.GetString("comboModifier.Items3"), resources.GetString("comboModifier.Items4")})
        Me.comboModifier.Name = "comboModifier"
        Me.ToolTip1.SetToolTip(Me.comboModifier, resources.GetString("comboModifier.ToolTip"))
        '
        'TabPage2
        '
        Me.TabPage2.AccessibleDescription = Nothing
        Me.TabPage2.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.BackgroundImage = Nothing
        Me.TabPage2.Controls.Add(Me.TableLayoutPanel5)
        Me.TabPage2.Controls.Add(Me.Panel2)
        Me.TabPage2.Font = Nothing
        Me.TabPage2.Name = "TabPage2"
        Me.ToolTip1.SetToolTip(Me.TabPage2, resources.GetString("TabPage2.ToolTip"))
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.AccessibleDescription = Nothing
        Me.TableLayoutPanel5.AccessibleName = Nothing
        resources.ApplyResources(Me.TableLayoutPanel5, "TableLayoutPanel5")
        Me.TableLayoutPanel5.BackgroundImage = Nothing
        Me.TableLayoutPanel5.Controls.Add(Me.Label18, 0, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.Label16, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Label15, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label14, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.numericPosX, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.numericPosY, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.numericPosZ, 1, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Label17, 0, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.numericCamY, 1, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.numericCamX, 1, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.numericDist, 1, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.Label19, 0, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.Label20, 0, 6)
        Me.TableLayoutPanel5.Controls.Add(Me.Label21, 0, 7)
        Me.TableLayoutPanel5.Controls.Add(Me.numericInterval, 1, 6)
        Me.TableLayoutPanel5.Controls.Add(Me.numericWindows, 1, 7)
        Me.TableLayoutPanel5.Controls.Add(Me.Label25, 0, 8)
        Me.TableLayoutPanel5.Controls.Add(Me.numericPov, 1, 8)
        Me.TableLayoutPanel5.Controls.Add(Me.Label26, 0, 9)
        Me.TableLayoutPanel5.Controls.Add(Me.Label27, 0, 10)
        Me.TableLayoutPanel5.Controls.Add(Me.numericShiftX, 1, 9)
        Me.TableLayoutPanel5.Controls.Add(Me.numericShiftY, 1, 10)
        Me.TableLayoutPanel5.Controls.Add(Me.Label28, 0, 11)
        Me.TableLayoutPanel5.Controls.Add(Me.Label29, 0, 12)
        Me.TableLayoutPanel5.Controls.Add(Me.numericShiftXQ, 1, 11)
        Me.TableLayoutPanel5.Controls.Add(Me.numericShiftYQ, 1, 12)
        Me.TableLayoutPanel5.Font = Nothing
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.ToolTip1.SetToolTip(Me.TableLayoutPanel5, resources.GetString("TableLayoutPanel5.ToolTip"))
        '
        'numericPosX
        '
        Me.numericPosX.AccessibleDescription = Nothing
        Me.numericPosX.AccessibleName = Nothing
        resources.ApplyResources(Me.numericPosX, "numericPosX")
        Me.numericPosX.DecimalPlaces = 2
        Me.numericPosX.Font = Nothing
        Me.numericPosX.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.numericPosX.Name = "numericPosX"
        Me.ToolTip1.SetToolTip(Me.numericPosX, resources.GetString("numericPosX.ToolTip"))
        '
        'numericPosY
        '
        Me.numericPosY.AccessibleDescription = Nothing
        Me.numericPosY.AccessibleName = Nothing
        resources.ApplyResources(Me.numericPosY, "numericPosY")
        Me.numericPosY.DecimalPlaces = 2
        Me.numericPosY.Font = Nothing
        Me.numericPosY.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.numericPosY.Name = "numericPosY"
        Me.ToolTip1.SetToolTip(Me.numericPosY, resources.GetString("numericPosY.ToolTip"))
        '
        'numericPosZ
        '
        Me.numericPosZ.AccessibleDescription = Nothing
        Me.numericPosZ.AccessibleName = Nothing
        resources.ApplyResources(Me.numericPosZ, "numericPosZ")
        Me.numericPosZ.DecimalPlaces = 2
        Me.numericPosZ.Font = Nothing
        Me.numericPosZ.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.numericPosZ.Name = "numericPosZ"
        Me.ToolTip1.SetToolTip(Me.numericPosZ, resources.GetString("numericPosZ.ToolTip"))
        '
        'numericCamY
        '
        Me.numericCamY.AccessibleDescription = Nothing
        Me.numericCamY.AccessibleName = Nothing
        resources.ApplyResources(Me.numericCamY, "numericCamY")
        Me.numericCamY.DecimalPlaces = 2
        Me.numericCamY.Font = Nothing
        Me.numericCamY.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.numericCamY.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.numericCamY.Name = "numericCamY"
        Me.ToolTip1.SetToolTip(Me.numericCamY, resources.GetString("numericCamY.ToolTip"))
        '
        'numericCamX
        '
        Me.numericCamX.AccessibleDescription = Nothing
        Me.numericCamX.AccessibleName = Nothing
        resources.ApplyResources(Me.numericCamX, "numericCamX")
        Me.numericCamX.DecimalPlaces = 2
        Me.numericCamX.Font = Nothing
        Me.numericCamX.Maximum = New Decimal(New Integer() {8999, 0, 0, 131072})
        Me.numericCamX.Minimum = New Decimal(New Integer() {8999, 0, 0, -2147352576})
        Me.numericCamX.Name = "numericCamX"
        Me.ToolTip1.SetToolTip(Me.numericCamX, resources.GetString("numericCamX.ToolTip"))
        '
        'numericDist
        '
        Me.numericDist.AccessibleDescription = Nothing
        Me.numericDist.AccessibleName = Nothing
        resources.ApplyResources(Me.numericDist, "numericDist")
        Me.numericDist.DecimalPlaces = 2
        Me.numericDist.Font = Nothing
        Me.numericDist.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numericDist.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numericDist.Name = "numericDist"
        Me.ToolTip1.SetToolTip(Me.numericDist, resources.GetString("numericDist.ToolTip"))
        Me.numericDist.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label20
        '
        Me.Label20.AccessibleDescription = Nothing
        Me.Label20.AccessibleName = Nothing
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Font = Nothing
        Me.Label20.Name = "Label20"
        Me.ToolTip1.SetToolTip(Me.Label20, resources.GetString("Label20.ToolTip"))
        '
        'Label21
        '
        Me.Label21.AccessibleDescription = Nothing
        Me.Label21.AccessibleName = Nothing
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Font = Nothing
        Me.Label21.Name = "Label21"
        Me.ToolTip1.SetToolTip(Me.Label21, resources.GetString("Label21.ToolTip"))
        '
        'Label25
        '
        Me.Label25.AccessibleDescription = Nothing
        Me.Label25.AccessibleName = Nothing
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.Font = Nothing
        Me.Label25.Name = "Label25"
        Me.ToolTip1.SetToolTip(Me.Label25, resources.GetString("Label25.ToolTip"))
        '
        'numericPov
        '
        Me.numericPov.AccessibleDescription = Nothing
        Me.numericPov.AccessibleName = Nothing
        resources.ApplyResources(Me.numericPov, "numericPov")
        Me.numericPov.DecimalPlaces = 2
        Me.numericPov.Font = Nothing
        Me.numericPov.Maximum = New Decimal(New Integer() {17999, 0, 0, 131072})
        Me.numericPov.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.numericPov.Name = "numericPov"
        Me.ToolTip1.SetToolTip(Me.numericPov, resources.GetString("numericPov.ToolTip"))
        Me.numericPov.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'numericShiftX
        '
        Me.numericShiftX.AccessibleDescription = Nothing
        Me.numericShiftX.AccessibleName = Nothing
        resources.ApplyResources(Me.numericShiftX, "numericShiftX")
        Me.numericShiftX.DecimalPlaces = 2
        Me.numericShiftX.Font = Nothing
        Me.numericShiftX.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numericShiftX.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.numericShiftX.Name = "numericShiftX"
        Me.ToolTip1.SetToolTip(Me.numericShiftX, resources.GetString("numericShiftX.ToolTip"))
        '
        'numericShiftY
        '
        Me.numericShiftY.AccessibleDescription = Nothing
        Me.numericShiftY.AccessibleName = Nothing
        resources.ApplyResources(Me.numericShiftY, "numericShiftY")
        Me.numericShiftY.DecimalPlaces = 2
        Me.numericShiftY.Font = Nothing
        Me.numericShiftY.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numericShiftY.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.numericShiftY.Name = "numericShiftY"
        Me.ToolTip1.SetToolTip(Me.numericShiftY, resources.GetString("numericShiftY.ToolTip"))
        '
        'numericShiftXQ
        '
        Me.numericShiftXQ.AccessibleDescription = Nothing
        Me.numericShiftXQ.AccessibleName = Nothing
        resources.ApplyResources(Me.numericShiftXQ, "numericShiftXQ")
        Me.numericShiftXQ.DecimalPlaces = 2
        Me.numericShiftXQ.Font = Nothing
        Me.numericShiftXQ.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numericShiftXQ.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.numericShiftXQ.Name = "numericShiftXQ"
        Me.ToolTip1.SetToolTip(Me.numericShiftXQ, resources.GetString("numericShiftXQ.ToolTip"))
        '
        'numericShiftYQ
        '
        Me.numericShiftYQ.AccessibleDescription = Nothing
        Me.numericShiftYQ.AccessibleName = Nothing
        resources.ApplyResources(Me.numericShiftYQ, "numericShiftYQ")
        Me.numericShiftYQ.DecimalPlaces = 2
        Me.numericShiftYQ.Font = Nothing
        Me.numericShiftYQ.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numericShiftYQ.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.numericShiftYQ.Name = "numericShiftYQ"
        Me.ToolTip1.SetToolTip(Me.numericShiftYQ, resources.GetString("numericShiftYQ.ToolTip"))
        '
        'Panel2
        '
        Me.Panel2.AccessibleDescription = Nothing
        Me.Panel2.AccessibleName = Nothing
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.BackgroundImage = Nothing
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Font = Nothing
        Me.Panel2.Name = "Panel2"
        Me.ToolTip1.SetToolTip(Me.Panel2, resources.GetString("Panel2.ToolTip"))
        '
        'Label22
        '
        Me.Label22.AccessibleDescription = Nothing
        Me.Label22.AccessibleName = Nothing
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.AutoEllipsis = True
        Me.Label22.Font = Nothing
        Me.Label22.Name = "Label22"
        Me.ToolTip1.SetToolTip(Me.Label22, resources.GetString("Label22.ToolTip"))
        '
        'Panel3
        '
        Me.Panel3.AccessibleDescription = Nothing
        Me.Panel3.AccessibleName = Nothing
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.BackColor = System.Drawing.SystemColors.Window
        Me.Panel3.BackgroundImage = Nothing
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Panel3.Font = Nothing
        Me.Panel3.Name = "Panel3"
        Me.ToolTip1.SetToolTip(Me.Panel3, resources.GetString("Panel3.ToolTip"))
        '
        'TabPage3
        '
        Me.TabPage3.AccessibleDescription = Nothing
        Me.TabPage3.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.BackgroundImage = Nothing
        Me.TabPage3.Controls.Add(Me.TableLayoutPanel7)
        Me.TabPage3.Controls.Add(Me.TableLayoutPanel6)
        Me.TabPage3.Font = Nothing
        Me.TabPage3.Name = "TabPage3"
        Me.ToolTip1.SetToolTip(Me.TabPage3, resources.GetString("TabPage3.ToolTip"))
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.AccessibleDescription = Nothing
        Me.TableLayoutPanel7.AccessibleName = Nothing
        resources.ApplyResources(Me.TableLayoutPanel7, "TableLayoutPanel7")
        Me.TableLayoutPanel7.BackgroundImage = Nothing
        Me.TableLayoutPanel7.Controls.Add(Me.Label32, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.comboThumbnailPos, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label33, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.numericThumbnailSize, 1, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label34, 0, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.checkThumbnailFade, 1, 2)
        Me.TableLayoutPanel7.Font = Nothing
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.ToolTip1.SetToolTip(Me.TableLayoutPanel7, resources.GetString("TableLayoutPanel7.ToolTip"))
        '
        'comboThumbnailPos
        '
        Me.comboThumbnailPos.AccessibleDescription = Nothing
        Me.comboThumbnailPos.AccessibleName = Nothing
        resources.ApplyResources(Me.comboThumbnailPos, "comboThumbnailPos")
        Me.comboThumbnailPos.BackgroundImage = Nothing
        Me.comboThumbnailPos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboThumbnailPos.Font = Nothing
        Me.comboThumbnailPos.FormattingEnabled = True
        Me.comboThumbnailPos.Items.AddRange(New Object() {resources.GetString("comboThumbnailPos.Items"), resources.GetString("comboThumbnailPos.Items1"), resources.GetString("comboThumbnailPos.Items2"), resources.GetString("comboThumbnailPos.Items3")})
        Me.comboThumbnailPos.Name = "comboThumbnailPos"
        Me.ToolTip1.SetToolTip(Me.comboThumbnailPos, resources.GetString("comboThumbnailPos.ToolTip"))
        '
        'numericThumbnailSize
        '
        Me.numericThumbnailSize.AccessibleDescription = Nothing
        Me.numericThumbnailSize.AccessibleName = Nothing
        resources.ApplyResources(Me.numericThumbnailSize, "numericThumbnailSize")
        Me.numericThumbnailSize.Font = Nothing
        Me.numericThumbnailSize.Maximum = New Decimal(New Integer() {4096, 0, 0, 0})
        Me.numericThumbnailSize.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numericThumbnailSize.Name = "numericThumbnailSize"
        Me.ToolTip1.SetToolTip(Me.numericThumbnailSize, resources.GetString("numericThumbnailSize.ToolTip"))
        Me.numericThumbnailSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'checkThumbnailFade
        '
        Me.checkThumbnailFade.AccessibleDescription = Nothing
        Me.checkThumbnailFade.AccessibleName = Nothing
        resources.ApplyResources(Me.checkThumbnailFade, "checkThumbnailFade")
        Me.checkThumbnailFade.BackgroundImage = Nothing
        Me.checkThumbnailFade.Font = Nothing
        Me.checkThumbnailFade.Name = "checkThumbnailFade"
        Me.ToolTip1.SetToolTip(Me.checkThumbnailFade, resources.GetString("checkThumbnailFade.ToolTip"))
        Me.checkThumbnailFade.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.AccessibleDescription = Nothing
        Me.TableLayoutPanel6.AccessibleName = Nothing
        resources.ApplyResources(Me.TableLayoutPanel6, "TableLayoutPanel6")
        Me.TableLayoutPanel6.BackgroundImage = Nothing
        Me.TableLayoutPanel6.Controls.Add(Me.Label31, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.checkThumbnail, 1, 0)
        Me.TableLayoutPanel6.Font = Nothing
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.ToolTip1.SetToolTip(Me.TableLayoutPanel6, resources.GetString("TableLayoutPanel6.ToolTip"))
        '
        'checkThumbnail
        '
        Me.checkThumbnail.AccessibleDescription = Nothing
        Me.checkThumbnail.AccessibleName = Nothing
        resources.ApplyResources(Me.checkThumbnail, "checkThumbnail")
        Me.checkThumbnail.BackgroundImage = Nothing
        Me.checkThumbnail.Font = Nothing
        Me.checkThumbnail.Name = "checkThumbnail"
        Me.ToolTip1.SetToolTip(Me.checkThumbnail, resources.GetString("checkThumbnail.ToolTip"))
        Me.checkThumbnail.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.AccessibleDescription = Nothing
        Me.TabPage4.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.BackgroundImage = Nothing
        Me.TabPage4.Controls.Add(Me.LinkLabel1)
        Me.TabPage4.Controls.Add(Me.TableLayoutPanel4)
        Me.TabPage4.Controls.Add(Me.comboBackground)
        Me.TabPage4.Controls.Add(Me.Label37)
        Me.TabPage4.Font = Nothing
        Me.TabPage4.Name = "TabPage4"
        Me.ToolTip1.SetToolTip(Me.TabPage4, resources.GetString("TabPage4.ToolTip"))
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AccessibleDescription = Nothing
        Me.LinkLabel1.AccessibleName = Nothing
        resources.ApplyResources(Me.LinkLabel1, "LinkLabel1")
        Me.LinkLabel1.Font = Nothing
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.TabStop = True
        Me.ToolTip1.SetToolTip(Me.LinkLabel1, resources.GetString("LinkLabel1.ToolTip"))
        Me.LinkLabel1.UseCompatibleTextRendering = True
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.AccessibleDescription = Nothing
        Me.TableLayoutPanel4.AccessibleName = Nothing
        resources.ApplyResources(Me.TableLayoutPanel4, "TableLayoutPanel4")
        Me.TableLayoutPanel4.BackgroundImage = Nothing
        Me.TableLayoutPanel4.Controls.Add(Me.trackFBOBlur, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label10, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label36, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Button3, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.buttonBgColor, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.textBgImage, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label38, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.trackBrightness, 1, 3)
        Me.TableLayoutPanel4.Font = Nothing
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.ToolTip1.SetToolTip(Me.TableLayoutPanel4, resources.GetString("TableLayoutPanel4.ToolTip"))
        '
        'trackFBOBlur
        '
        Me.trackFBOBlur.AccessibleDescription = Nothing
        Me.trackFBOBlur.AccessibleName = Nothing
        resources.ApplyResources(Me.trackFBOBlur, "trackFBOBlur")
        Me.trackFBOBlur.BackgroundImage = Nothing
        Me.trackFBOBlur.Font = Nothing
        Me.trackFBOBlur.LargeChange = 4
        Me.trackFBOBlur.Maximum = 32
        Me.trackFBOBlur.Minimum = 1
        Me.trackFBOBlur.Name = "trackFBOBlur"
        Me.trackFBOBlur.TickFrequency = 4
        Me.trackFBOBlur.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.ToolTip1.SetToolTip(Me.trackFBOBlur, resources.GetString("trackFBOBlur.ToolTip"))
        Me.trackFBOBlur.Value = 1
        '
        'Label10
        '
        Me.Label10.AccessibleDescription = Nothing
        Me.Label10.AccessibleName = Nothing
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Font = Nothing
        Me.Label10.Name = "Label10"
        Me.ToolTip1.SetToolTip(Me.Label10, resources.GetString("Label10.ToolTip"))
        '
        'buttonBgColor
        '
        Me.buttonBgColor.AccessibleDescription = Nothing
        Me.buttonBgColor.AccessibleName = Nothing
        resources.ApplyResources(Me.buttonBgColor, "buttonBgColor")
        Me.buttonBgColor.BackColor = System.Drawing.SystemColors.Desktop
        Me.buttonBgColor.BackgroundImage = Nothing
        Me.buttonBgColor.Font = Nothing
        Me.buttonBgColor.Name = "buttonBgColor"
        Me.ToolTip1.SetToolTip(Me.buttonBgColor, resources.GetString("buttonBgColor.ToolTip"))
        Me.buttonBgColor.UseVisualStyleBackColor = False
        '
        'textBgImage
        '
        Me.textBgImage.AccessibleDescription = Nothing
        Me.textBgImage.AccessibleName = Nothing
        resources.ApplyResources(Me.textBgImage, "textBgImage")
        Me.textBgImage.BackgroundImage = Nothing
        Me.textBgImage.Font = Nothing
        Me.textBgImage.Name = "textBgImage"
        Me.ToolTip1.SetToolTip(Me.textBgImage, resources.GetString("textBgImage.ToolTip"))
        '
        'Label38
        '
        Me.Label38.AccessibleDescription = Nothing
        Me.Label38.AccessibleName = Nothing
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.Font = Nothing
        Me.Label38.Name = "Label38"
        Me.ToolTip1.SetToolTip(Me.Label38, resources.GetString("Label38.ToolTip"))
        '
        'trackBrightness
        '
        Me.trackBrightness.AccessibleDescription = Nothing
        Me.trackBrightness.AccessibleName = Nothing
        resources.ApplyResources(Me.trackBrightness, "trackBrightness")
        Me.trackBrightness.BackgroundImage = Nothing
        Me.trackBrightness.Font = Nothing
        Me.trackBrightness.LargeChange = 64
        Me.trackBrightness.Maximum = 255
        Me.trackBrightness.Name = "trackBrightness"
        Me.trackBrightness.SmallChange = 16
        Me.trackBrightness.TickFrequency = 16
        Me.trackBrightness.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.ToolTip1.SetToolTip(Me.trackBrightness, resources.GetString("trackBrightness.ToolTip"))
        '
        'Label37
        '
        Me.Label37.AccessibleDescription = Nothing
        Me.Label37.AccessibleName = Nothing
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.Font = Nothing
        Me.Label37.Name = "Label37"
        Me.ToolTip1.SetToolTip(Me.Label37, resources.GetString("Label37.ToolTip"))
        '
        'odlg
        '
        resources.ApplyResources(Me.odlg, "odlg")
        '
        'sdlg
        '
        resources.ApplyResources(Me.sdlg, "sdlg")
        '
        'Form2
        '
        Me.AcceptButton = Me.Button1
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.CancelButton = Me.Button2
        Me.Controls.Add(Me.TabControl3)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Font = Nothing
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form2"
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        CType(Me.numericInterval, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericWindows, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.numericUpdateInterval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.scrollOpacity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.scrollBackOpacity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trackTrailPercent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.numericMainFrames, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericMoveFrames, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericFPS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        CType(Me.numericPosX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericPosY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericPosZ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericCamY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericCamX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericDist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericPov, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericShiftX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericShiftY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericShiftXQ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericShiftYQ, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        CType(Me.numericThumbnailSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        CType(Me.trackFBOBlur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trackBrightness, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TabControl3 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents comboTextureFilter As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents buttonColorKey As System.Windows.Forms.Button
    Friend WithEvents cdlg As System.Windows.Forms.ColorDialog
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents checkStack As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents checkFasterRotation As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents numericMainFrames As System.Windows.Forms.NumericUpDown
    Friend WithEvents numericMoveFrames As System.Windows.Forms.NumericUpDown
    Friend WithEvents numericFPS As System.Windows.Forms.NumericUpDown
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents checkUpdate As System.Windows.Forms.CheckBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents numericUpdateInterval As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents numericPosX As System.Windows.Forms.NumericUpDown
    Friend WithEvents numericPosY As System.Windows.Forms.NumericUpDown
    Friend WithEvents numericPosZ As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents numericCamY As System.Windows.Forms.NumericUpDown
    Friend WithEvents numericCamX As System.Windows.Forms.NumericUpDown
    Friend WithEvents numericDist As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents numericInterval As System.Windows.Forms.NumericUpDown
    Friend WithEvents numericWindows As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents scrollOpacity As System.Windows.Forms.TrackBar
    Friend WithEvents scrollBackOpacity As System.Windows.Forms.TrackBar
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents checkSmoothMain As System.Windows.Forms.CheckBox
    Friend WithEvents checkSmoothMove As System.Windows.Forms.CheckBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents numericPov As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents numericShiftX As System.Windows.Forms.NumericUpDown
    Friend WithEvents numericShiftY As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents numericShiftXQ As System.Windows.Forms.NumericUpDown
    Friend WithEvents numericShiftYQ As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents checkReverse As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents comboThumbnailPos As System.Windows.Forms.ComboBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents checkThumbnail As System.Windows.Forms.CheckBox
    Friend WithEvents numericThumbnailSize As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents checkThumbnailFade As System.Windows.Forms.CheckBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents trackTrailPercent As System.Windows.Forms.TrackBar
    Friend WithEvents checkTrail As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents comboBackground As System.Windows.Forms.ComboBox
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents buttonBgColor As System.Windows.Forms.Button
    Friend WithEvents textBgImage As System.Windows.Forms.TextBox
    Friend WithEvents odlg As System.Windows.Forms.OpenFileDialog
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents sdlg As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents trackFBOBlur As System.Windows.Forms.TrackBar
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents trackBrightness As System.Windows.Forms.TrackBar
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents checkTopDesk As System.Windows.Forms.CheckBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents comboModifier As System.Windows.Forms.ComboBox
End Class
