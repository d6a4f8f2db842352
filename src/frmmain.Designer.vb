<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<System.Runtime.InteropServices.ComVisible(False)> _
Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents CmdHomepage As System.Windows.Forms.Button
    Public WithEvents CmdExitAbout As System.Windows.Forms.Button
    Public WithEvents LabelAbout As System.Windows.Forms.Label
    Public WithEvents FrameAbout As System.Windows.Forms.GroupBox
    Public WithEvents ListHelp As System.Windows.Forms.ListBox
    Public WithEvents CmdHelpExit As System.Windows.Forms.Button
    Public WithEvents FrameHelp As System.Windows.Forms.GroupBox
    Public WithEvents Frame7 As System.Windows.Forms.GroupBox
    Public WithEvents CmdHelp As System.Windows.Forms.Button
    Public WithEvents CmdExit As System.Windows.Forms.Button
    Public WithEvents Frame6 As System.Windows.Forms.GroupBox
    Public WithEvents CmdInternet2 As System.Windows.Forms.Button
    Public WithEvents CmdInternet1 As System.Windows.Forms.Button
    Public WithEvents Frame5 As System.Windows.Forms.GroupBox
    Public WithEvents TxtPos2GC As System.Windows.Forms.TextBox
    Public WithEvents _Combo2_3 As System.Windows.Forms.ComboBox
    Public WithEvents _TxtGrad2_1_3 As System.Windows.Forms.TextBox
    Public WithEvents _Combo1_3 As System.Windows.Forms.ComboBox
    Public WithEvents _TxtGrad1_1_3 As System.Windows.Forms.TextBox
    Public WithEvents _Label1_10 As System.Windows.Forms.Label
    Public WithEvents _Label1_8 As System.Windows.Forms.Label
    Public WithEvents _Frame1_2 As System.Windows.Forms.GroupBox
    Public WithEvents _CmdConvert_3 As System.Windows.Forms.Button
    Public WithEvents _CmdConvert_2 As System.Windows.Forms.Button
    Public WithEvents _CmdConvert_1 As System.Windows.Forms.Button
    Public WithEvents _CmdConvert_0 As System.Windows.Forms.Button
    Public WithEvents TxtPos1GC As System.Windows.Forms.TextBox
    Public WithEvents _TxtGrad1_1_2 As System.Windows.Forms.TextBox
    Public WithEvents _Combo1_2 As System.Windows.Forms.ComboBox
    Public WithEvents _TxtGrad2_1_2 As System.Windows.Forms.TextBox
    Public WithEvents _Combo2_2 As System.Windows.Forms.ComboBox
    Public WithEvents _Label1_11 As System.Windows.Forms.Label
    Public WithEvents _Label1_9 As System.Windows.Forms.Label
    Public WithEvents _Frame1_1 As System.Windows.Forms.GroupBox
    Public WithEvents _CmdCalc_4 As System.Windows.Forms.Button
    Public WithEvents _CmdCalc_3 As System.Windows.Forms.Button
    Public WithEvents _CmdCalc_2 As System.Windows.Forms.Button
    Public WithEvents _CmdCalc_1 As System.Windows.Forms.Button
    Public WithEvents _CmdCalc_0 As System.Windows.Forms.Button
    Public WithEvents Frame4 As System.Windows.Forms.GroupBox
    Public WithEvents OptMi As System.Windows.Forms.RadioButton
    Public WithEvents OptSm As System.Windows.Forms.RadioButton
    Public WithEvents OptKm As System.Windows.Forms.RadioButton
    Public WithEvents TxtDistance As System.Windows.Forms.TextBox
    Public WithEvents TxtDirection As System.Windows.Forms.TextBox
    Public WithEvents _Label2_1 As System.Windows.Forms.Label
    Public WithEvents _Label2_0 As System.Windows.Forms.Label
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents CmdPos2OK As System.Windows.Forms.Button
    Public WithEvents ComboPos2 As System.Windows.Forms.ComboBox
    Public WithEvents _TxtGrad1_0_1 As System.Windows.Forms.TextBox
    Public WithEvents _TxtGrad1_1_1 As System.Windows.Forms.TextBox
    Public WithEvents _Combo1_1 As System.Windows.Forms.ComboBox
    Public WithEvents _TxtGrad2_0_1 As System.Windows.Forms.TextBox
    Public WithEvents _TxtGrad2_1_1 As System.Windows.Forms.TextBox
    Public WithEvents _Combo2_1 As System.Windows.Forms.ComboBox
    Public WithEvents _Label1_6 As System.Windows.Forms.Label
    Public WithEvents _Label1_5 As System.Windows.Forms.Label
    Public WithEvents _Label1_4 As System.Windows.Forms.Label
    Public WithEvents _Label1_3 As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents CmdPos1OK As System.Windows.Forms.Button
    Public WithEvents ComboPos1 As System.Windows.Forms.ComboBox
    Public WithEvents _Combo2_0 As System.Windows.Forms.ComboBox
    Public WithEvents _TxtGrad2_1_0 As System.Windows.Forms.TextBox
    Public WithEvents _TxtGrad2_0_0 As System.Windows.Forms.TextBox
    Public WithEvents _Combo1_0 As System.Windows.Forms.ComboBox
    Public WithEvents _TxtGrad1_1_0 As System.Windows.Forms.TextBox
    Public WithEvents _TxtGrad1_0_0 As System.Windows.Forms.TextBox
    Public WithEvents _Label1_7 As System.Windows.Forms.Label
    Public WithEvents _Label1_2 As System.Windows.Forms.Label
    Public WithEvents _Label1_1 As System.Windows.Forms.Label
    Public WithEvents _Label1_0 As System.Windows.Forms.Label
    Public WithEvents _Frame1_0 As System.Windows.Forms.GroupBox
    Public WithEvents CmdCalc As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents CmdConvert As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents Combo1 As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents Combo2 As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents Frame1 As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents TxtGrad1_0 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents TxtGrad1_1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents TxtGrad2_0 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents TxtGrad2_1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CmdHelp = New System.Windows.Forms.Button
        Me.CmdInternet2 = New System.Windows.Forms.Button
        Me.CmdInternet1 = New System.Windows.Forms.Button
        Me._CmdConvert_3 = New System.Windows.Forms.Button
        Me._CmdConvert_2 = New System.Windows.Forms.Button
        Me._CmdConvert_1 = New System.Windows.Forms.Button
        Me._CmdConvert_0 = New System.Windows.Forms.Button
        Me.TxtPos1GC = New System.Windows.Forms.TextBox
        Me.OptMi = New System.Windows.Forms.RadioButton
        Me.OptSm = New System.Windows.Forms.RadioButton
        Me.OptKm = New System.Windows.Forms.RadioButton
        Me.CmdPos2OK = New System.Windows.Forms.Button
        Me.ComboPos2 = New System.Windows.Forms.ComboBox
        Me.CmdPos1OK = New System.Windows.Forms.Button
        Me.ComboPos1 = New System.Windows.Forms.ComboBox
        Me.FrameAbout = New System.Windows.Forms.GroupBox
        Me.CmdHomepage = New System.Windows.Forms.Button
        Me.CmdExitAbout = New System.Windows.Forms.Button
        Me.LabelAbout = New System.Windows.Forms.Label
        Me.FrameHelp = New System.Windows.Forms.GroupBox
        Me.ListHelp = New System.Windows.Forms.ListBox
        Me.CmdHelpExit = New System.Windows.Forms.Button
        Me.Frame7 = New System.Windows.Forms.GroupBox
        Me.Frame6 = New System.Windows.Forms.GroupBox
        Me.CmdExit = New System.Windows.Forms.Button
        Me.Frame5 = New System.Windows.Forms.GroupBox
        Me._Frame1_2 = New System.Windows.Forms.GroupBox
        Me.TxtPos2GC = New System.Windows.Forms.TextBox
        Me._Combo2_3 = New System.Windows.Forms.ComboBox
        Me._TxtGrad2_1_3 = New System.Windows.Forms.TextBox
        Me._Combo1_3 = New System.Windows.Forms.ComboBox
        Me._TxtGrad1_1_3 = New System.Windows.Forms.TextBox
        Me._Label1_10 = New System.Windows.Forms.Label
        Me._Label1_8 = New System.Windows.Forms.Label
        Me._Frame1_1 = New System.Windows.Forms.GroupBox
        Me._TxtGrad1_1_2 = New System.Windows.Forms.TextBox
        Me._Combo1_2 = New System.Windows.Forms.ComboBox
        Me._TxtGrad2_1_2 = New System.Windows.Forms.TextBox
        Me._Combo2_2 = New System.Windows.Forms.ComboBox
        Me._Label1_11 = New System.Windows.Forms.Label
        Me._Label1_9 = New System.Windows.Forms.Label
        Me.Frame4 = New System.Windows.Forms.GroupBox
        Me._CmdCalc_4 = New System.Windows.Forms.Button
        Me._CmdCalc_3 = New System.Windows.Forms.Button
        Me._CmdCalc_2 = New System.Windows.Forms.Button
        Me._CmdCalc_1 = New System.Windows.Forms.Button
        Me._CmdCalc_0 = New System.Windows.Forms.Button
        Me.Frame3 = New System.Windows.Forms.GroupBox
        Me.TxtDistance = New System.Windows.Forms.TextBox
        Me.TxtDirection = New System.Windows.Forms.TextBox
        Me._Label2_1 = New System.Windows.Forms.Label
        Me._Label2_0 = New System.Windows.Forms.Label
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me._TxtGrad1_0_1 = New System.Windows.Forms.TextBox
        Me._TxtGrad1_1_1 = New System.Windows.Forms.TextBox
        Me._Combo1_1 = New System.Windows.Forms.ComboBox
        Me._TxtGrad2_0_1 = New System.Windows.Forms.TextBox
        Me._TxtGrad2_1_1 = New System.Windows.Forms.TextBox
        Me._Combo2_1 = New System.Windows.Forms.ComboBox
        Me._Label1_6 = New System.Windows.Forms.Label
        Me._Label1_5 = New System.Windows.Forms.Label
        Me._Label1_4 = New System.Windows.Forms.Label
        Me._Label1_3 = New System.Windows.Forms.Label
        Me._Frame1_0 = New System.Windows.Forms.GroupBox
        Me._Combo2_0 = New System.Windows.Forms.ComboBox
        Me._TxtGrad2_1_0 = New System.Windows.Forms.TextBox
        Me._TxtGrad2_0_0 = New System.Windows.Forms.TextBox
        Me._Combo1_0 = New System.Windows.Forms.ComboBox
        Me._TxtGrad1_1_0 = New System.Windows.Forms.TextBox
        Me._TxtGrad1_0_0 = New System.Windows.Forms.TextBox
        Me._Label1_7 = New System.Windows.Forms.Label
        Me._Label1_2 = New System.Windows.Forms.Label
        Me._Label1_1 = New System.Windows.Forms.Label
        Me._Label1_0 = New System.Windows.Forms.Label
        Me.CmdCalc = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.CmdConvert = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.Combo1 = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.Combo2 = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.Frame1 = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.TxtGrad1_0 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.TxtGrad1_1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.TxtGrad2_0 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.TxtGrad2_1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip
        Me.CmdGeoKoord = New System.Windows.Forms.Button
        Me.FrameAbout.SuspendLayout()
        Me.FrameHelp.SuspendLayout()
        Me.Frame6.SuspendLayout()
        Me.Frame5.SuspendLayout()
        Me._Frame1_2.SuspendLayout()
        Me._Frame1_1.SuspendLayout()
        Me.Frame4.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me._Frame1_0.SuspendLayout()
        CType(Me.CmdCalc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmdConvert, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Combo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Combo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Frame1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtGrad1_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtGrad1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtGrad2_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtGrad2_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CmdHelp
        '
        Me.CmdHelp.BackColor = System.Drawing.SystemColors.Control
        Me.CmdHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdHelp.Font = New System.Drawing.Font("Arial Black", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdHelp.Location = New System.Drawing.Point(12, 18)
        Me.CmdHelp.Name = "CmdHelp"
        Me.CmdHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdHelp.Size = New System.Drawing.Size(76, 25)
        Me.CmdHelp.TabIndex = 63
        Me.CmdHelp.Text = "Hilfe"
        Me.ToolTip1.SetToolTip(Me.CmdHelp, "Hilfe")
        Me.CmdHelp.UseVisualStyleBackColor = False
        '
        'CmdInternet2
        '
        Me.CmdInternet2.BackColor = System.Drawing.SystemColors.Control
        Me.CmdInternet2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdInternet2.Font = New System.Drawing.Font("Arial Black", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdInternet2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdInternet2.Location = New System.Drawing.Point(15, 75)
        Me.CmdInternet2.Name = "CmdInternet2"
        Me.CmdInternet2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdInternet2.Size = New System.Drawing.Size(76, 31)
        Me.CmdInternet2.TabIndex = 30
        Me.CmdInternet2.Text = "Pos 2"
        Me.ToolTip1.SetToolTip(Me.CmdInternet2, "Pos2 in Google-Maps")
        Me.CmdInternet2.UseVisualStyleBackColor = False
        '
        'CmdInternet1
        '
        Me.CmdInternet1.BackColor = System.Drawing.SystemColors.Control
        Me.CmdInternet1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdInternet1.Font = New System.Drawing.Font("Arial Black", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdInternet1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdInternet1.Location = New System.Drawing.Point(15, 30)
        Me.CmdInternet1.Name = "CmdInternet1"
        Me.CmdInternet1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdInternet1.Size = New System.Drawing.Size(76, 31)
        Me.CmdInternet1.TabIndex = 29
        Me.CmdInternet1.Text = "Pos 1"
        Me.ToolTip1.SetToolTip(Me.CmdInternet1, "Pos1 in Google-Maps")
        Me.CmdInternet1.UseVisualStyleBackColor = False
        '
        '_CmdConvert_3
        '
        Me._CmdConvert_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._CmdConvert_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._CmdConvert_3.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CmdConvert_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdConvert.SetIndex(Me._CmdConvert_3, CType(3, Short))
        Me._CmdConvert_3.Location = New System.Drawing.Point(246, 231)
        Me._CmdConvert_3.Name = "_CmdConvert_3"
        Me._CmdConvert_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CmdConvert_3.Size = New System.Drawing.Size(28, 25)
        Me._CmdConvert_3.TabIndex = 50
        Me._CmdConvert_3.TabStop = False
        Me._CmdConvert_3.Text = "<<"
        Me.ToolTip1.SetToolTip(Me._CmdConvert_3, "Übernehme Pos 2 aus Dezimalgrad")
        Me._CmdConvert_3.UseVisualStyleBackColor = False
        '
        '_CmdConvert_2
        '
        Me._CmdConvert_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._CmdConvert_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._CmdConvert_2.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CmdConvert_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdConvert.SetIndex(Me._CmdConvert_2, CType(2, Short))
        Me._CmdConvert_2.Location = New System.Drawing.Point(246, 177)
        Me._CmdConvert_2.Name = "_CmdConvert_2"
        Me._CmdConvert_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CmdConvert_2.Size = New System.Drawing.Size(28, 25)
        Me._CmdConvert_2.TabIndex = 49
        Me._CmdConvert_2.TabStop = False
        Me._CmdConvert_2.Text = "<<"
        Me.ToolTip1.SetToolTip(Me._CmdConvert_2, "Übernehme Pos2 aus Geocaching")
        Me._CmdConvert_2.UseVisualStyleBackColor = False
        '
        '_CmdConvert_1
        '
        Me._CmdConvert_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._CmdConvert_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._CmdConvert_1.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CmdConvert_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdConvert.SetIndex(Me._CmdConvert_1, CType(1, Short))
        Me._CmdConvert_1.Location = New System.Drawing.Point(246, 90)
        Me._CmdConvert_1.Name = "_CmdConvert_1"
        Me._CmdConvert_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CmdConvert_1.Size = New System.Drawing.Size(28, 25)
        Me._CmdConvert_1.TabIndex = 48
        Me._CmdConvert_1.TabStop = False
        Me._CmdConvert_1.Text = "<<"
        Me.ToolTip1.SetToolTip(Me._CmdConvert_1, "Übernehme Pos1 aus Dezimalgrad")
        Me._CmdConvert_1.UseVisualStyleBackColor = False
        '
        '_CmdConvert_0
        '
        Me._CmdConvert_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._CmdConvert_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._CmdConvert_0.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CmdConvert_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdConvert.SetIndex(Me._CmdConvert_0, CType(0, Short))
        Me._CmdConvert_0.Location = New System.Drawing.Point(246, 33)
        Me._CmdConvert_0.Name = "_CmdConvert_0"
        Me._CmdConvert_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CmdConvert_0.Size = New System.Drawing.Size(28, 25)
        Me._CmdConvert_0.TabIndex = 47
        Me._CmdConvert_0.TabStop = False
        Me._CmdConvert_0.Text = "<<"
        Me.ToolTip1.SetToolTip(Me._CmdConvert_0, "Übernehme Pos1 aus Geocaching")
        Me._CmdConvert_0.UseVisualStyleBackColor = False
        '
        'TxtPos1GC
        '
        Me.TxtPos1GC.AcceptsReturn = True
        Me.TxtPos1GC.BackColor = System.Drawing.SystemColors.Window
        Me.TxtPos1GC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtPos1GC.Font = New System.Drawing.Font("Arial Black", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPos1GC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtPos1GC.Location = New System.Drawing.Point(12, 20)
        Me.TxtPos1GC.MaxLength = 0
        Me.TxtPos1GC.Name = "TxtPos1GC"
        Me.TxtPos1GC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtPos1GC.Size = New System.Drawing.Size(197, 25)
        Me.TxtPos1GC.TabIndex = 68
        Me.TxtPos1GC.Text = "N 52° 32.194 E 009° 43.235"
        Me.TxtPos1GC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TxtPos1GC, "Kopie aus Geocaching.com")
        '
        'OptMi
        '
        Me.OptMi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.OptMi.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptMi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptMi.Location = New System.Drawing.Point(152, 24)
        Me.OptMi.Name = "OptMi"
        Me.OptMi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptMi.Size = New System.Drawing.Size(41, 17)
        Me.OptMi.TabIndex = 67
        Me.OptMi.TabStop = True
        Me.OptMi.Text = "mi"
        Me.ToolTip1.SetToolTip(Me.OptMi, "Darstellung in Meilen")
        Me.OptMi.UseVisualStyleBackColor = False
        '
        'OptSm
        '
        Me.OptSm.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.OptSm.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptSm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptSm.Location = New System.Drawing.Point(88, 24)
        Me.OptSm.Name = "OptSm"
        Me.OptSm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptSm.Size = New System.Drawing.Size(41, 17)
        Me.OptSm.TabIndex = 66
        Me.OptSm.TabStop = True
        Me.OptSm.Text = "sm"
        Me.ToolTip1.SetToolTip(Me.OptSm, "Darstellung in Seemeilen")
        Me.OptSm.UseVisualStyleBackColor = False
        '
        'OptKm
        '
        Me.OptKm.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.OptKm.Checked = True
        Me.OptKm.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptKm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptKm.Location = New System.Drawing.Point(24, 24)
        Me.OptKm.Name = "OptKm"
        Me.OptKm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptKm.Size = New System.Drawing.Size(41, 17)
        Me.OptKm.TabIndex = 65
        Me.OptKm.TabStop = True
        Me.OptKm.Text = "Km"
        Me.ToolTip1.SetToolTip(Me.OptKm, "Darstellung in Km")
        Me.OptKm.UseVisualStyleBackColor = False
        '
        'CmdPos2OK
        '
        Me.CmdPos2OK.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CmdPos2OK.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdPos2OK.Font = New System.Drawing.Font("Arial Black", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdPos2OK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdPos2OK.Location = New System.Drawing.Point(171, 21)
        Me.CmdPos2OK.Name = "CmdPos2OK"
        Me.CmdPos2OK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdPos2OK.Size = New System.Drawing.Size(37, 22)
        Me.CmdPos2OK.TabIndex = 59
        Me.CmdPos2OK.Text = "GO"
        Me.ToolTip1.SetToolTip(Me.CmdPos2OK, "Lesen/Schreiben Pos 2")
        Me.CmdPos2OK.UseVisualStyleBackColor = False
        '
        'ComboPos2
        '
        Me.ComboPos2.BackColor = System.Drawing.SystemColors.Window
        Me.ComboPos2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboPos2.Font = New System.Drawing.Font("Arial Black", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboPos2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboPos2.Location = New System.Drawing.Point(21, 21)
        Me.ComboPos2.Name = "ComboPos2"
        Me.ComboPos2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboPos2.Size = New System.Drawing.Size(145, 23)
        Me.ComboPos2.TabIndex = 58
        Me.ComboPos2.TabStop = False
        Me.ComboPos2.Text = "Home"
        Me.ToolTip1.SetToolTip(Me.ComboPos2, "Beschreibung für Pos 2")
        '
        'CmdPos1OK
        '
        Me.CmdPos1OK.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CmdPos1OK.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdPos1OK.Font = New System.Drawing.Font("Arial Black", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdPos1OK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdPos1OK.Location = New System.Drawing.Point(171, 21)
        Me.CmdPos1OK.Name = "CmdPos1OK"
        Me.CmdPos1OK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdPos1OK.Size = New System.Drawing.Size(37, 22)
        Me.CmdPos1OK.TabIndex = 57
        Me.CmdPos1OK.Text = "GO"
        Me.ToolTip1.SetToolTip(Me.CmdPos1OK, "Lesen/Schreiben Pos 1")
        Me.CmdPos1OK.UseVisualStyleBackColor = False
        '
        'ComboPos1
        '
        Me.ComboPos1.BackColor = System.Drawing.SystemColors.Window
        Me.ComboPos1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboPos1.Font = New System.Drawing.Font("Arial Black", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboPos1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboPos1.Location = New System.Drawing.Point(21, 21)
        Me.ComboPos1.Name = "ComboPos1"
        Me.ComboPos1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboPos1.Size = New System.Drawing.Size(145, 23)
        Me.ComboPos1.TabIndex = 56
        Me.ComboPos1.TabStop = False
        Me.ComboPos1.Text = "Home"
        Me.ToolTip1.SetToolTip(Me.ComboPos1, "Beschreibung für Pos 1")
        '
        'FrameAbout
        '
        Me.FrameAbout.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.FrameAbout.Controls.Add(Me.CmdHomepage)
        Me.FrameAbout.Controls.Add(Me.CmdExitAbout)
        Me.FrameAbout.Controls.Add(Me.LabelAbout)
        Me.FrameAbout.Font = New System.Drawing.Font("Arial Black", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameAbout.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrameAbout.Location = New System.Drawing.Point(243, 321)
        Me.FrameAbout.Name = "FrameAbout"
        Me.FrameAbout.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameAbout.Size = New System.Drawing.Size(31, 58)
        Me.FrameAbout.TabIndex = 70
        Me.FrameAbout.TabStop = False
        Me.FrameAbout.Text = "About GeoKoord"
        Me.FrameAbout.Visible = False
        '
        'CmdHomepage
        '
        Me.CmdHomepage.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.CmdHomepage.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdHomepage.Font = New System.Drawing.Font("Arial Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdHomepage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdHomepage.Location = New System.Drawing.Point(18, 147)
        Me.CmdHomepage.Name = "CmdHomepage"
        Me.CmdHomepage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdHomepage.Size = New System.Drawing.Size(346, 28)
        Me.CmdHomepage.TabIndex = 73
        Me.CmdHomepage.Text = "Homepage"
        Me.CmdHomepage.UseVisualStyleBackColor = False
        '
        'CmdExitAbout
        '
        Me.CmdExitAbout.BackColor = System.Drawing.SystemColors.Control
        Me.CmdExitAbout.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdExitAbout.Font = New System.Drawing.Font("Arial Black", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdExitAbout.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdExitAbout.Location = New System.Drawing.Point(147, 183)
        Me.CmdExitAbout.Name = "CmdExitAbout"
        Me.CmdExitAbout.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdExitAbout.Size = New System.Drawing.Size(91, 31)
        Me.CmdExitAbout.TabIndex = 71
        Me.CmdExitAbout.Text = "OK"
        Me.CmdExitAbout.UseVisualStyleBackColor = False
        '
        'LabelAbout
        '
        Me.LabelAbout.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.LabelAbout.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelAbout.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAbout.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelAbout.Location = New System.Drawing.Point(18, 27)
        Me.LabelAbout.Name = "LabelAbout"
        Me.LabelAbout.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelAbout.Size = New System.Drawing.Size(346, 115)
        Me.LabelAbout.TabIndex = 72
        Me.LabelAbout.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'FrameHelp
        '
        Me.FrameHelp.BackColor = System.Drawing.SystemColors.Control
        Me.FrameHelp.Controls.Add(Me.ListHelp)
        Me.FrameHelp.Controls.Add(Me.CmdHelpExit)
        Me.FrameHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrameHelp.Location = New System.Drawing.Point(243, 390)
        Me.FrameHelp.Name = "FrameHelp"
        Me.FrameHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameHelp.Size = New System.Drawing.Size(34, 34)
        Me.FrameHelp.TabIndex = 61
        Me.FrameHelp.TabStop = False
        Me.FrameHelp.Text = "Hilfe"
        Me.FrameHelp.Visible = False
        '
        'ListHelp
        '
        Me.ListHelp.BackColor = System.Drawing.SystemColors.Window
        Me.ListHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListHelp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListHelp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListHelp.ItemHeight = 16
        Me.ListHelp.Location = New System.Drawing.Point(12, 18)
        Me.ListHelp.Name = "ListHelp"
        Me.ListHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListHelp.Size = New System.Drawing.Size(583, 340)
        Me.ListHelp.TabIndex = 64
        '
        'CmdHelpExit
        '
        Me.CmdHelpExit.BackColor = System.Drawing.SystemColors.Control
        Me.CmdHelpExit.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdHelpExit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdHelpExit.Location = New System.Drawing.Point(255, 372)
        Me.CmdHelpExit.Name = "CmdHelpExit"
        Me.CmdHelpExit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdHelpExit.Size = New System.Drawing.Size(91, 37)
        Me.CmdHelpExit.TabIndex = 62
        Me.CmdHelpExit.Text = "Exit"
        Me.CmdHelpExit.UseVisualStyleBackColor = False
        '
        'Frame7
        '
        Me.Frame7.BackColor = System.Drawing.Color.Cyan
        Me.Frame7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame7.Location = New System.Drawing.Point(516, 153)
        Me.Frame7.Name = "Frame7"
        Me.Frame7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame7.Size = New System.Drawing.Size(103, 136)
        Me.Frame7.TabIndex = 60
        Me.Frame7.TabStop = False
        '
        'Frame6
        '
        Me.Frame6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Frame6.Controls.Add(Me.CmdGeoKoord)
        Me.Frame6.Controls.Add(Me.CmdHelp)
        Me.Frame6.Controls.Add(Me.CmdExit)
        Me.Frame6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame6.Location = New System.Drawing.Point(516, 300)
        Me.Frame6.Name = "Frame6"
        Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame6.Size = New System.Drawing.Size(103, 124)
        Me.Frame6.TabIndex = 55
        Me.Frame6.TabStop = False
        '
        'CmdExit
        '
        Me.CmdExit.BackColor = System.Drawing.SystemColors.Control
        Me.CmdExit.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdExit.Font = New System.Drawing.Font("Arial Black", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdExit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdExit.Location = New System.Drawing.Point(12, 87)
        Me.CmdExit.Name = "CmdExit"
        Me.CmdExit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdExit.Size = New System.Drawing.Size(76, 25)
        Me.CmdExit.TabIndex = 32
        Me.CmdExit.Text = "EXIT"
        Me.CmdExit.UseVisualStyleBackColor = False
        '
        'Frame5
        '
        Me.Frame5.BackColor = System.Drawing.Color.Cyan
        Me.Frame5.Controls.Add(Me.CmdInternet2)
        Me.Frame5.Controls.Add(Me.CmdInternet1)
        Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame5.Location = New System.Drawing.Point(516, 12)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5.Size = New System.Drawing.Size(103, 136)
        Me.Frame5.TabIndex = 54
        Me.Frame5.TabStop = False
        Me.Frame5.Text = "Google-Maps"
        '
        '_Frame1_2
        '
        Me._Frame1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Frame1_2.Controls.Add(Me.TxtPos2GC)
        Me._Frame1_2.Controls.Add(Me._Combo2_3)
        Me._Frame1_2.Controls.Add(Me._TxtGrad2_1_3)
        Me._Frame1_2.Controls.Add(Me._Combo1_3)
        Me._Frame1_2.Controls.Add(Me._TxtGrad1_1_3)
        Me._Frame1_2.Controls.Add(Me._Label1_10)
        Me._Frame1_2.Controls.Add(Me._Label1_8)
        Me._Frame1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.SetIndex(Me._Frame1_2, CType(2, Short))
        Me._Frame1_2.Location = New System.Drawing.Point(279, 156)
        Me._Frame1_2.Name = "_Frame1_2"
        Me._Frame1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame1_2.Size = New System.Drawing.Size(223, 136)
        Me._Frame1_2.TabIndex = 51
        Me._Frame1_2.TabStop = False
        Me._Frame1_2.Text = "Position 2 (Dezimalgrad)"
        '
        'TxtPos2GC
        '
        Me.TxtPos2GC.AcceptsReturn = True
        Me.TxtPos2GC.BackColor = System.Drawing.SystemColors.Window
        Me.TxtPos2GC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtPos2GC.Font = New System.Drawing.Font("Arial Black", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPos2GC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtPos2GC.Location = New System.Drawing.Point(12, 20)
        Me.TxtPos2GC.MaxLength = 0
        Me.TxtPos2GC.Name = "TxtPos2GC"
        Me.TxtPos2GC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtPos2GC.Size = New System.Drawing.Size(197, 25)
        Me.TxtPos2GC.TabIndex = 69
        Me.TxtPos2GC.Text = "N 52° 32.194 E 009° 43.235"
        Me.TxtPos2GC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_Combo2_3
        '
        Me._Combo2_3.BackColor = System.Drawing.SystemColors.Window
        Me._Combo2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Combo2_3.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Combo2_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo2.SetIndex(Me._Combo2_3, CType(3, Short))
        Me._Combo2_3.Items.AddRange(New Object() {"E", "W"})
        Me._Combo2_3.Location = New System.Drawing.Point(168, 96)
        Me._Combo2_3.Name = "_Combo2_3"
        Me._Combo2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Combo2_3.Size = New System.Drawing.Size(38, 26)
        Me._Combo2_3.TabIndex = 28
        Me._Combo2_3.Text = "E"
        '
        '_TxtGrad2_1_3
        '
        Me._TxtGrad2_1_3.AcceptsReturn = True
        Me._TxtGrad2_1_3.BackColor = System.Drawing.SystemColors.Window
        Me._TxtGrad2_1_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TxtGrad2_1_3.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TxtGrad2_1_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtGrad2_1.SetIndex(Me._TxtGrad2_1_3, CType(3, Short))
        Me._TxtGrad2_1_3.Location = New System.Drawing.Point(13, 96)
        Me._TxtGrad2_1_3.MaxLength = 0
        Me._TxtGrad2_1_3.Name = "_TxtGrad2_1_3"
        Me._TxtGrad2_1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TxtGrad2_1_3.Size = New System.Drawing.Size(134, 26)
        Me._TxtGrad2_1_3.TabIndex = 26
        Me._TxtGrad2_1_3.Text = "45,1234"
        Me._TxtGrad2_1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_Combo1_3
        '
        Me._Combo1_3.BackColor = System.Drawing.SystemColors.Window
        Me._Combo1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Combo1_3.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Combo1_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo1.SetIndex(Me._Combo1_3, CType(3, Short))
        Me._Combo1_3.Items.AddRange(New Object() {"N", "S"})
        Me._Combo1_3.Location = New System.Drawing.Point(168, 57)
        Me._Combo1_3.Name = "_Combo1_3"
        Me._Combo1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Combo1_3.Size = New System.Drawing.Size(38, 26)
        Me._Combo1_3.TabIndex = 25
        Me._Combo1_3.Text = "N"
        '
        '_TxtGrad1_1_3
        '
        Me._TxtGrad1_1_3.AcceptsReturn = True
        Me._TxtGrad1_1_3.BackColor = System.Drawing.SystemColors.Window
        Me._TxtGrad1_1_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TxtGrad1_1_3.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TxtGrad1_1_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtGrad1_1.SetIndex(Me._TxtGrad1_1_3, CType(3, Short))
        Me._TxtGrad1_1_3.Location = New System.Drawing.Point(13, 57)
        Me._TxtGrad1_1_3.MaxLength = 0
        Me._TxtGrad1_1_3.Name = "_TxtGrad1_1_3"
        Me._TxtGrad1_1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TxtGrad1_1_3.Size = New System.Drawing.Size(134, 26)
        Me._TxtGrad1_1_3.TabIndex = 24
        Me._TxtGrad1_1_3.Text = "45,1234"
        Me._TxtGrad1_1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_Label1_10
        '
        Me._Label1_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Label1_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_10.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_10, CType(10, Short))
        Me._Label1_10.Location = New System.Drawing.Point(150, 96)
        Me._Label1_10.Name = "_Label1_10"
        Me._Label1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_10.Size = New System.Drawing.Size(10, 19)
        Me._Label1_10.TabIndex = 53
        Me._Label1_10.Text = "°"
        Me._Label1_10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_8
        '
        Me._Label1_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Label1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_8.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_8, CType(8, Short))
        Me._Label1_8.Location = New System.Drawing.Point(150, 57)
        Me._Label1_8.Name = "_Label1_8"
        Me._Label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_8.Size = New System.Drawing.Size(10, 19)
        Me._Label1_8.TabIndex = 52
        Me._Label1_8.Text = "°"
        Me._Label1_8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Frame1_1
        '
        Me._Frame1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Frame1_1.Controls.Add(Me.TxtPos1GC)
        Me._Frame1_1.Controls.Add(Me._TxtGrad1_1_2)
        Me._Frame1_1.Controls.Add(Me._Combo1_2)
        Me._Frame1_1.Controls.Add(Me._TxtGrad2_1_2)
        Me._Frame1_1.Controls.Add(Me._Combo2_2)
        Me._Frame1_1.Controls.Add(Me._Label1_11)
        Me._Frame1_1.Controls.Add(Me._Label1_9)
        Me._Frame1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.SetIndex(Me._Frame1_1, CType(1, Short))
        Me._Frame1_1.Location = New System.Drawing.Point(279, 12)
        Me._Frame1_1.Name = "_Frame1_1"
        Me._Frame1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame1_1.Size = New System.Drawing.Size(223, 136)
        Me._Frame1_1.TabIndex = 44
        Me._Frame1_1.TabStop = False
        Me._Frame1_1.Text = "Position 1 (Dezimalgrad)"
        '
        '_TxtGrad1_1_2
        '
        Me._TxtGrad1_1_2.AcceptsReturn = True
        Me._TxtGrad1_1_2.BackColor = System.Drawing.SystemColors.Window
        Me._TxtGrad1_1_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TxtGrad1_1_2.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TxtGrad1_1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtGrad1_1.SetIndex(Me._TxtGrad1_1_2, CType(2, Short))
        Me._TxtGrad1_1_2.Location = New System.Drawing.Point(13, 57)
        Me._TxtGrad1_1_2.MaxLength = 0
        Me._TxtGrad1_1_2.Name = "_TxtGrad1_1_2"
        Me._TxtGrad1_1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TxtGrad1_1_2.Size = New System.Drawing.Size(134, 26)
        Me._TxtGrad1_1_2.TabIndex = 20
        Me._TxtGrad1_1_2.Text = "45,1234"
        Me._TxtGrad1_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_Combo1_2
        '
        Me._Combo1_2.BackColor = System.Drawing.SystemColors.Window
        Me._Combo1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Combo1_2.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Combo1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo1.SetIndex(Me._Combo1_2, CType(2, Short))
        Me._Combo1_2.Items.AddRange(New Object() {"N", "S"})
        Me._Combo1_2.Location = New System.Drawing.Point(168, 57)
        Me._Combo1_2.Name = "_Combo1_2"
        Me._Combo1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Combo1_2.Size = New System.Drawing.Size(38, 26)
        Me._Combo1_2.TabIndex = 21
        Me._Combo1_2.Text = "N"
        '
        '_TxtGrad2_1_2
        '
        Me._TxtGrad2_1_2.AcceptsReturn = True
        Me._TxtGrad2_1_2.BackColor = System.Drawing.SystemColors.Window
        Me._TxtGrad2_1_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TxtGrad2_1_2.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TxtGrad2_1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtGrad2_1.SetIndex(Me._TxtGrad2_1_2, CType(2, Short))
        Me._TxtGrad2_1_2.Location = New System.Drawing.Point(13, 96)
        Me._TxtGrad2_1_2.MaxLength = 0
        Me._TxtGrad2_1_2.Name = "_TxtGrad2_1_2"
        Me._TxtGrad2_1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TxtGrad2_1_2.Size = New System.Drawing.Size(134, 26)
        Me._TxtGrad2_1_2.TabIndex = 22
        Me._TxtGrad2_1_2.Text = "45,1234"
        Me._TxtGrad2_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_Combo2_2
        '
        Me._Combo2_2.BackColor = System.Drawing.SystemColors.Window
        Me._Combo2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Combo2_2.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Combo2_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo2.SetIndex(Me._Combo2_2, CType(2, Short))
        Me._Combo2_2.Items.AddRange(New Object() {"E", "W"})
        Me._Combo2_2.Location = New System.Drawing.Point(168, 96)
        Me._Combo2_2.Name = "_Combo2_2"
        Me._Combo2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Combo2_2.Size = New System.Drawing.Size(38, 26)
        Me._Combo2_2.TabIndex = 23
        Me._Combo2_2.Text = "E"
        '
        '_Label1_11
        '
        Me._Label1_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Label1_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_11.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_11, CType(11, Short))
        Me._Label1_11.Location = New System.Drawing.Point(150, 57)
        Me._Label1_11.Name = "_Label1_11"
        Me._Label1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_11.Size = New System.Drawing.Size(10, 19)
        Me._Label1_11.TabIndex = 46
        Me._Label1_11.Text = "°"
        Me._Label1_11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_9
        '
        Me._Label1_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Label1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_9.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_9, CType(9, Short))
        Me._Label1_9.Location = New System.Drawing.Point(150, 96)
        Me._Label1_9.Name = "_Label1_9"
        Me._Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_9.Size = New System.Drawing.Size(10, 19)
        Me._Label1_9.TabIndex = 45
        Me._Label1_9.Text = "°"
        Me._Label1_9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Frame4.Controls.Add(Me._CmdCalc_4)
        Me.Frame4.Controls.Add(Me._CmdCalc_3)
        Me.Frame4.Controls.Add(Me._CmdCalc_2)
        Me.Frame4.Controls.Add(Me._CmdCalc_1)
        Me.Frame4.Controls.Add(Me._CmdCalc_0)
        Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.Location = New System.Drawing.Point(279, 300)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(223, 124)
        Me.Frame4.TabIndex = 43
        Me.Frame4.TabStop = False
        Me.Frame4.Text = "Kommandos"
        '
        '_CmdCalc_4
        '
        Me._CmdCalc_4.BackColor = System.Drawing.SystemColors.Control
        Me._CmdCalc_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._CmdCalc_4.Font = New System.Drawing.Font("Arial Black", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CmdCalc_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdCalc.SetIndex(Me._CmdCalc_4, CType(4, Short))
        Me._CmdCalc_4.Location = New System.Drawing.Point(114, 54)
        Me._CmdCalc_4.Name = "_CmdCalc_4"
        Me._CmdCalc_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CmdCalc_4.Size = New System.Drawing.Size(100, 25)
        Me._CmdCalc_4.TabIndex = 19
        Me._CmdCalc_4.Text = "HOME -> Pos1"
        Me._CmdCalc_4.UseVisualStyleBackColor = False
        '
        '_CmdCalc_3
        '
        Me._CmdCalc_3.BackColor = System.Drawing.SystemColors.Control
        Me._CmdCalc_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._CmdCalc_3.Font = New System.Drawing.Font("Arial Black", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CmdCalc_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdCalc.SetIndex(Me._CmdCalc_3, CType(3, Short))
        Me._CmdCalc_3.Location = New System.Drawing.Point(114, 21)
        Me._CmdCalc_3.Name = "_CmdCalc_3"
        Me._CmdCalc_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CmdCalc_3.Size = New System.Drawing.Size(100, 25)
        Me._CmdCalc_3.TabIndex = 18
        Me._CmdCalc_3.Text = "Pos1 -> HOME"
        Me._CmdCalc_3.UseVisualStyleBackColor = False
        '
        '_CmdCalc_2
        '
        Me._CmdCalc_2.BackColor = System.Drawing.SystemColors.Control
        Me._CmdCalc_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._CmdCalc_2.Font = New System.Drawing.Font("Arial Black", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CmdCalc_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdCalc.SetIndex(Me._CmdCalc_2, CType(2, Short))
        Me._CmdCalc_2.Location = New System.Drawing.Point(9, 87)
        Me._CmdCalc_2.Name = "_CmdCalc_2"
        Me._CmdCalc_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CmdCalc_2.Size = New System.Drawing.Size(100, 25)
        Me._CmdCalc_2.TabIndex = 17
        Me._CmdCalc_2.Text = "1 -> Richt. = 2"
        Me._CmdCalc_2.UseVisualStyleBackColor = False
        '
        '_CmdCalc_1
        '
        Me._CmdCalc_1.BackColor = System.Drawing.SystemColors.Control
        Me._CmdCalc_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._CmdCalc_1.Font = New System.Drawing.Font("Arial Black", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CmdCalc_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdCalc.SetIndex(Me._CmdCalc_1, CType(1, Short))
        Me._CmdCalc_1.Location = New System.Drawing.Point(9, 54)
        Me._CmdCalc_1.Name = "_CmdCalc_1"
        Me._CmdCalc_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CmdCalc_1.Size = New System.Drawing.Size(100, 25)
        Me._CmdCalc_1.TabIndex = 16
        Me._CmdCalc_1.Text = "2 -> 1 = Richt."
        Me._CmdCalc_1.UseVisualStyleBackColor = False
        '
        '_CmdCalc_0
        '
        Me._CmdCalc_0.BackColor = System.Drawing.SystemColors.Control
        Me._CmdCalc_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._CmdCalc_0.Font = New System.Drawing.Font("Arial Black", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CmdCalc_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdCalc.SetIndex(Me._CmdCalc_0, CType(0, Short))
        Me._CmdCalc_0.Location = New System.Drawing.Point(9, 21)
        Me._CmdCalc_0.Name = "_CmdCalc_0"
        Me._CmdCalc_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CmdCalc_0.Size = New System.Drawing.Size(100, 25)
        Me._CmdCalc_0.TabIndex = 15
        Me._CmdCalc_0.Text = "1 -> 2 = Richt."
        Me._CmdCalc_0.UseVisualStyleBackColor = False
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Frame3.Controls.Add(Me.OptMi)
        Me.Frame3.Controls.Add(Me.OptSm)
        Me.Frame3.Controls.Add(Me.OptKm)
        Me.Frame3.Controls.Add(Me.TxtDistance)
        Me.Frame3.Controls.Add(Me.TxtDirection)
        Me.Frame3.Controls.Add(Me._Label2_1)
        Me.Frame3.Controls.Add(Me._Label2_0)
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(18, 300)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(223, 124)
        Me.Frame3.TabIndex = 38
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "Richtung"
        '
        'TxtDistance
        '
        Me.TxtDistance.AcceptsReturn = True
        Me.TxtDistance.BackColor = System.Drawing.SystemColors.Window
        Me.TxtDistance.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtDistance.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDistance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtDistance.Location = New System.Drawing.Point(21, 53)
        Me.TxtDistance.MaxLength = 0
        Me.TxtDistance.Name = "TxtDistance"
        Me.TxtDistance.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtDistance.Size = New System.Drawing.Size(118, 22)
        Me.TxtDistance.TabIndex = 14
        Me.TxtDistance.Text = "1,1234"
        Me.TxtDistance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDirection
        '
        Me.TxtDirection.AcceptsReturn = True
        Me.TxtDirection.BackColor = System.Drawing.SystemColors.Window
        Me.TxtDirection.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtDirection.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDirection.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtDirection.Location = New System.Drawing.Point(21, 81)
        Me.TxtDirection.MaxLength = 0
        Me.TxtDirection.Name = "TxtDirection"
        Me.TxtDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtDirection.Size = New System.Drawing.Size(118, 22)
        Me.TxtDirection.TabIndex = 13
        Me.TxtDirection.Text = "25,1234"
        Me.TxtDirection.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_Label2_1
        '
        Me._Label2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_1.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_1, CType(1, Short))
        Me._Label2_1.Location = New System.Drawing.Point(150, 53)
        Me._Label2_1.Name = "_Label2_1"
        Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_1.Size = New System.Drawing.Size(43, 22)
        Me._Label2_1.TabIndex = 42
        Me._Label2_1.Text = "Km"
        '
        '_Label2_0
        '
        Me._Label2_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_0.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_0, CType(0, Short))
        Me._Label2_0.Location = New System.Drawing.Point(150, 84)
        Me._Label2_0.Name = "_Label2_0"
        Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_0.Size = New System.Drawing.Size(43, 22)
        Me._Label2_0.TabIndex = 41
        Me._Label2_0.Text = "Grad"
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Frame2.Controls.Add(Me.CmdPos2OK)
        Me.Frame2.Controls.Add(Me.ComboPos2)
        Me.Frame2.Controls.Add(Me._TxtGrad1_0_1)
        Me.Frame2.Controls.Add(Me._TxtGrad1_1_1)
        Me.Frame2.Controls.Add(Me._Combo1_1)
        Me.Frame2.Controls.Add(Me._TxtGrad2_0_1)
        Me.Frame2.Controls.Add(Me._TxtGrad2_1_1)
        Me.Frame2.Controls.Add(Me._Combo2_1)
        Me.Frame2.Controls.Add(Me._Label1_6)
        Me.Frame2.Controls.Add(Me._Label1_5)
        Me.Frame2.Controls.Add(Me._Label1_4)
        Me.Frame2.Controls.Add(Me._Label1_3)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(18, 156)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(223, 136)
        Me.Frame2.TabIndex = 34
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "Position 2 (Dezimalminuten)"
        '
        '_TxtGrad1_0_1
        '
        Me._TxtGrad1_0_1.AcceptsReturn = True
        Me._TxtGrad1_0_1.BackColor = System.Drawing.SystemColors.Window
        Me._TxtGrad1_0_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TxtGrad1_0_1.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TxtGrad1_0_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtGrad1_0.SetIndex(Me._TxtGrad1_0_1, CType(1, Short))
        Me._TxtGrad1_0_1.Location = New System.Drawing.Point(21, 57)
        Me._TxtGrad1_0_1.MaxLength = 0
        Me._TxtGrad1_0_1.Name = "_TxtGrad1_0_1"
        Me._TxtGrad1_0_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TxtGrad1_0_1.Size = New System.Drawing.Size(37, 26)
        Me._TxtGrad1_0_1.TabIndex = 7
        Me._TxtGrad1_0_1.Text = "35"
        Me._TxtGrad1_0_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_TxtGrad1_1_1
        '
        Me._TxtGrad1_1_1.AcceptsReturn = True
        Me._TxtGrad1_1_1.BackColor = System.Drawing.SystemColors.Window
        Me._TxtGrad1_1_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TxtGrad1_1_1.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TxtGrad1_1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtGrad1_1.SetIndex(Me._TxtGrad1_1_1, CType(1, Short))
        Me._TxtGrad1_1_1.Location = New System.Drawing.Point(72, 57)
        Me._TxtGrad1_1_1.MaxLength = 0
        Me._TxtGrad1_1_1.Name = "_TxtGrad1_1_1"
        Me._TxtGrad1_1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TxtGrad1_1_1.Size = New System.Drawing.Size(73, 26)
        Me._TxtGrad1_1_1.TabIndex = 8
        Me._TxtGrad1_1_1.Text = "42,0000"
        Me._TxtGrad1_1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_Combo1_1
        '
        Me._Combo1_1.BackColor = System.Drawing.SystemColors.Window
        Me._Combo1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Combo1_1.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Combo1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo1.SetIndex(Me._Combo1_1, CType(1, Short))
        Me._Combo1_1.Items.AddRange(New Object() {"N", "S"})
        Me._Combo1_1.Location = New System.Drawing.Point(165, 57)
        Me._Combo1_1.Name = "_Combo1_1"
        Me._Combo1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Combo1_1.Size = New System.Drawing.Size(38, 26)
        Me._Combo1_1.TabIndex = 9
        Me._Combo1_1.Text = "N"
        '
        '_TxtGrad2_0_1
        '
        Me._TxtGrad2_0_1.AcceptsReturn = True
        Me._TxtGrad2_0_1.BackColor = System.Drawing.SystemColors.Window
        Me._TxtGrad2_0_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TxtGrad2_0_1.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TxtGrad2_0_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtGrad2_0.SetIndex(Me._TxtGrad2_0_1, CType(1, Short))
        Me._TxtGrad2_0_1.Location = New System.Drawing.Point(21, 96)
        Me._TxtGrad2_0_1.MaxLength = 0
        Me._TxtGrad2_0_1.Name = "_TxtGrad2_0_1"
        Me._TxtGrad2_0_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TxtGrad2_0_1.Size = New System.Drawing.Size(37, 26)
        Me._TxtGrad2_0_1.TabIndex = 10
        Me._TxtGrad2_0_1.Text = "139"
        Me._TxtGrad2_0_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_TxtGrad2_1_1
        '
        Me._TxtGrad2_1_1.AcceptsReturn = True
        Me._TxtGrad2_1_1.BackColor = System.Drawing.SystemColors.Window
        Me._TxtGrad2_1_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TxtGrad2_1_1.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TxtGrad2_1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtGrad2_1.SetIndex(Me._TxtGrad2_1_1, CType(1, Short))
        Me._TxtGrad2_1_1.Location = New System.Drawing.Point(72, 96)
        Me._TxtGrad2_1_1.MaxLength = 0
        Me._TxtGrad2_1_1.Name = "_TxtGrad2_1_1"
        Me._TxtGrad2_1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TxtGrad2_1_1.Size = New System.Drawing.Size(73, 26)
        Me._TxtGrad2_1_1.TabIndex = 11
        Me._TxtGrad2_1_1.Text = "46,000"
        Me._TxtGrad2_1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_Combo2_1
        '
        Me._Combo2_1.BackColor = System.Drawing.SystemColors.Window
        Me._Combo2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Combo2_1.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Combo2_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo2.SetIndex(Me._Combo2_1, CType(1, Short))
        Me._Combo2_1.Items.AddRange(New Object() {"E", "W"})
        Me._Combo2_1.Location = New System.Drawing.Point(165, 96)
        Me._Combo2_1.Name = "_Combo2_1"
        Me._Combo2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Combo2_1.Size = New System.Drawing.Size(38, 26)
        Me._Combo2_1.TabIndex = 12
        Me._Combo2_1.Text = "E"
        '
        '_Label1_6
        '
        Me._Label1_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_6.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_6, CType(6, Short))
        Me._Label1_6.Location = New System.Drawing.Point(144, 96)
        Me._Label1_6.Name = "_Label1_6"
        Me._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_6.Size = New System.Drawing.Size(10, 19)
        Me._Label1_6.TabIndex = 39
        Me._Label1_6.Text = "'"
        Me._Label1_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_5
        '
        Me._Label1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_5.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_5, CType(5, Short))
        Me._Label1_5.Location = New System.Drawing.Point(57, 57)
        Me._Label1_5.Name = "_Label1_5"
        Me._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_5.Size = New System.Drawing.Size(10, 19)
        Me._Label1_5.TabIndex = 37
        Me._Label1_5.Text = "°"
        Me._Label1_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_4
        '
        Me._Label1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_4.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
        Me._Label1_4.Location = New System.Drawing.Point(144, 57)
        Me._Label1_4.Name = "_Label1_4"
        Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_4.Size = New System.Drawing.Size(10, 19)
        Me._Label1_4.TabIndex = 36
        Me._Label1_4.Text = "'"
        Me._Label1_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_3
        '
        Me._Label1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_3.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
        Me._Label1_3.Location = New System.Drawing.Point(57, 99)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.Size = New System.Drawing.Size(10, 19)
        Me._Label1_3.TabIndex = 35
        Me._Label1_3.Text = "°"
        Me._Label1_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Frame1_0
        '
        Me._Frame1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Frame1_0.Controls.Add(Me.CmdPos1OK)
        Me._Frame1_0.Controls.Add(Me.ComboPos1)
        Me._Frame1_0.Controls.Add(Me._Combo2_0)
        Me._Frame1_0.Controls.Add(Me._TxtGrad2_1_0)
        Me._Frame1_0.Controls.Add(Me._TxtGrad2_0_0)
        Me._Frame1_0.Controls.Add(Me._Combo1_0)
        Me._Frame1_0.Controls.Add(Me._TxtGrad1_1_0)
        Me._Frame1_0.Controls.Add(Me._TxtGrad1_0_0)
        Me._Frame1_0.Controls.Add(Me._Label1_7)
        Me._Frame1_0.Controls.Add(Me._Label1_2)
        Me._Frame1_0.Controls.Add(Me._Label1_1)
        Me._Frame1_0.Controls.Add(Me._Label1_0)
        Me._Frame1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.SetIndex(Me._Frame1_0, CType(0, Short))
        Me._Frame1_0.Location = New System.Drawing.Point(18, 12)
        Me._Frame1_0.Name = "_Frame1_0"
        Me._Frame1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame1_0.Size = New System.Drawing.Size(223, 136)
        Me._Frame1_0.TabIndex = 0
        Me._Frame1_0.TabStop = False
        Me._Frame1_0.Text = "Position 1 (Dezimalminuten)"
        '
        '_Combo2_0
        '
        Me._Combo2_0.BackColor = System.Drawing.SystemColors.Window
        Me._Combo2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Combo2_0.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Combo2_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo2.SetIndex(Me._Combo2_0, CType(0, Short))
        Me._Combo2_0.Items.AddRange(New Object() {"E", "W"})
        Me._Combo2_0.Location = New System.Drawing.Point(171, 96)
        Me._Combo2_0.Name = "_Combo2_0"
        Me._Combo2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Combo2_0.Size = New System.Drawing.Size(38, 26)
        Me._Combo2_0.TabIndex = 6
        Me._Combo2_0.Text = "E"
        '
        '_TxtGrad2_1_0
        '
        Me._TxtGrad2_1_0.AcceptsReturn = True
        Me._TxtGrad2_1_0.BackColor = System.Drawing.SystemColors.Window
        Me._TxtGrad2_1_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TxtGrad2_1_0.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TxtGrad2_1_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtGrad2_1.SetIndex(Me._TxtGrad2_1_0, CType(0, Short))
        Me._TxtGrad2_1_0.Location = New System.Drawing.Point(72, 96)
        Me._TxtGrad2_1_0.MaxLength = 0
        Me._TxtGrad2_1_0.Name = "_TxtGrad2_1_0"
        Me._TxtGrad2_1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TxtGrad2_1_0.Size = New System.Drawing.Size(73, 26)
        Me._TxtGrad2_1_0.TabIndex = 5
        Me._TxtGrad2_1_0.Text = "24,0000"
        Me._TxtGrad2_1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_TxtGrad2_0_0
        '
        Me._TxtGrad2_0_0.AcceptsReturn = True
        Me._TxtGrad2_0_0.BackColor = System.Drawing.SystemColors.Window
        Me._TxtGrad2_0_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TxtGrad2_0_0.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TxtGrad2_0_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtGrad2_0.SetIndex(Me._TxtGrad2_0_0, CType(0, Short))
        Me._TxtGrad2_0_0.Location = New System.Drawing.Point(21, 96)
        Me._TxtGrad2_0_0.MaxLength = 0
        Me._TxtGrad2_0_0.Name = "_TxtGrad2_0_0"
        Me._TxtGrad2_0_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TxtGrad2_0_0.Size = New System.Drawing.Size(37, 26)
        Me._TxtGrad2_0_0.TabIndex = 4
        Me._TxtGrad2_0_0.Text = "13"
        Me._TxtGrad2_0_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_Combo1_0
        '
        Me._Combo1_0.BackColor = System.Drawing.SystemColors.Window
        Me._Combo1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Combo1_0.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Combo1_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo1.SetIndex(Me._Combo1_0, CType(0, Short))
        Me._Combo1_0.Items.AddRange(New Object() {"N", "S"})
        Me._Combo1_0.Location = New System.Drawing.Point(171, 57)
        Me._Combo1_0.Name = "_Combo1_0"
        Me._Combo1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Combo1_0.Size = New System.Drawing.Size(38, 26)
        Me._Combo1_0.TabIndex = 3
        Me._Combo1_0.Text = "N"
        '
        '_TxtGrad1_1_0
        '
        Me._TxtGrad1_1_0.AcceptsReturn = True
        Me._TxtGrad1_1_0.BackColor = System.Drawing.SystemColors.Window
        Me._TxtGrad1_1_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TxtGrad1_1_0.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TxtGrad1_1_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtGrad1_1.SetIndex(Me._TxtGrad1_1_0, CType(0, Short))
        Me._TxtGrad1_1_0.Location = New System.Drawing.Point(72, 57)
        Me._TxtGrad1_1_0.MaxLength = 0
        Me._TxtGrad1_1_0.Name = "_TxtGrad1_1_0"
        Me._TxtGrad1_1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TxtGrad1_1_0.Size = New System.Drawing.Size(73, 26)
        Me._TxtGrad1_1_0.TabIndex = 2
        Me._TxtGrad1_1_0.Text = "31,0000"
        Me._TxtGrad1_1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_TxtGrad1_0_0
        '
        Me._TxtGrad1_0_0.AcceptsReturn = True
        Me._TxtGrad1_0_0.BackColor = System.Drawing.SystemColors.Window
        Me._TxtGrad1_0_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TxtGrad1_0_0.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TxtGrad1_0_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtGrad1_0.SetIndex(Me._TxtGrad1_0_0, CType(0, Short))
        Me._TxtGrad1_0_0.Location = New System.Drawing.Point(21, 57)
        Me._TxtGrad1_0_0.MaxLength = 0
        Me._TxtGrad1_0_0.Name = "_TxtGrad1_0_0"
        Me._TxtGrad1_0_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TxtGrad1_0_0.Size = New System.Drawing.Size(37, 26)
        Me._TxtGrad1_0_0.TabIndex = 1
        Me._TxtGrad1_0_0.Text = "52"
        Me._TxtGrad1_0_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_Label1_7
        '
        Me._Label1_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_7.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_7, CType(7, Short))
        Me._Label1_7.Location = New System.Drawing.Point(144, 99)
        Me._Label1_7.Name = "_Label1_7"
        Me._Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_7.Size = New System.Drawing.Size(10, 19)
        Me._Label1_7.TabIndex = 40
        Me._Label1_7.Text = "'"
        Me._Label1_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_2
        '
        Me._Label1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
        Me._Label1_2.Location = New System.Drawing.Point(57, 99)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(10, 19)
        Me._Label1_2.TabIndex = 33
        Me._Label1_2.Text = "°"
        Me._Label1_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_1
        '
        Me._Label1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
        Me._Label1_1.Location = New System.Drawing.Point(144, 57)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(10, 19)
        Me._Label1_1.TabIndex = 31
        Me._Label1_1.Text = "'"
        Me._Label1_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_0
        '
        Me._Label1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
        Me._Label1_0.Location = New System.Drawing.Point(57, 57)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(10, 19)
        Me._Label1_0.TabIndex = 27
        Me._Label1_0.Text = "°"
        Me._Label1_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'MainMenu1
        '
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(635, 24)
        Me.MainMenu1.TabIndex = 71
        '
        'CmdGeoKoord
        '
        Me.CmdGeoKoord.BackColor = System.Drawing.SystemColors.Control
        Me.CmdGeoKoord.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdGeoKoord.Font = New System.Drawing.Font("Arial Black", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdGeoKoord.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdGeoKoord.Location = New System.Drawing.Point(12, 53)
        Me.CmdGeoKoord.Name = "CmdGeoKoord"
        Me.CmdGeoKoord.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdGeoKoord.Size = New System.Drawing.Size(76, 25)
        Me.CmdGeoKoord.TabIndex = 64
        Me.CmdGeoKoord.Text = "GeoKoord"
        Me.ToolTip1.SetToolTip(Me.CmdGeoKoord, "Über GeoKoord")
        Me.CmdGeoKoord.UseVisualStyleBackColor = False
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(635, 435)
        Me.ControlBox = False
        Me.Controls.Add(Me.FrameAbout)
        Me.Controls.Add(Me.FrameHelp)
        Me.Controls.Add(Me.Frame7)
        Me.Controls.Add(Me.Frame6)
        Me.Controls.Add(Me.Frame5)
        Me.Controls.Add(Me._Frame1_2)
        Me.Controls.Add(Me._CmdConvert_3)
        Me.Controls.Add(Me._CmdConvert_2)
        Me.Controls.Add(Me._CmdConvert_1)
        Me.Controls.Add(Me._CmdConvert_0)
        Me.Controls.Add(Me._Frame1_1)
        Me.Controls.Add(Me.Frame4)
        Me.Controls.Add(Me.Frame3)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me._Frame1_0)
        Me.Controls.Add(Me.MainMenu1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 42)
        Me.Name = "FrmMain"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Form1"
        Me.FrameAbout.ResumeLayout(False)
        Me.FrameHelp.ResumeLayout(False)
        Me.Frame6.ResumeLayout(False)
        Me.Frame5.ResumeLayout(False)
        Me._Frame1_2.ResumeLayout(False)
        Me._Frame1_1.ResumeLayout(False)
        Me.Frame4.ResumeLayout(False)
        Me.Frame3.ResumeLayout(False)
        Me.Frame2.ResumeLayout(False)
        Me._Frame1_0.ResumeLayout(False)
        CType(Me.CmdCalc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmdConvert, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Combo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Combo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Frame1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtGrad1_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtGrad1_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtGrad2_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtGrad2_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents CmdGeoKoord As System.Windows.Forms.Button
End Class
