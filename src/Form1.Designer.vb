<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.ddlMetric = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtdistance = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ddlTimeSecond = New System.Windows.Forms.NumericUpDown()
        Me.ddlTimeHour = New System.Windows.Forms.NumericUpDown()
        Me.ddlTimeMinute = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lbldistanceyardsVALUE = New System.Windows.Forms.Label()
        Me.lbldistancemilesVALUE = New System.Windows.Forms.Label()
        Me.lbltime100yardsVALUE = New System.Windows.Forms.Label()
        Me.lbltimemileVALUE = New System.Windows.Forms.Label()
        Me.lbltimemphVALUE = New System.Windows.Forms.Label()
        Me.lbldistancemetersVALUE = New System.Windows.Forms.Label()
        Me.lbldistancekmVALUE = New System.Windows.Forms.Label()
        Me.lbltime100mVALUE = New System.Windows.Forms.Label()
        Me.lbltimekmVALUE = New System.Windows.Forms.Label()
        Me.lbltimekmhourVALUE = New System.Windows.Forms.Label()
        Me.lbldistanceyards = New System.Windows.Forms.Label()
        Me.lbldistancemiles = New System.Windows.Forms.Label()
        Me.lbltime100yards = New System.Windows.Forms.Label()
        Me.lbltimemile = New System.Windows.Forms.Label()
        Me.lbltimemph = New System.Windows.Forms.Label()
        Me.lbldistancemeters = New System.Windows.Forms.Label()
        Me.lbldistancekm = New System.Windows.Forms.Label()
        Me.lbltime100m = New System.Windows.Forms.Label()
        Me.lbltimekm = New System.Windows.Forms.Label()
        Me.lbltimekmhour = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.btn2_5km = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.ddlTimeSecond, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ddlTimeHour, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ddlTimeMinute, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'ddlMetric
        '
        Me.ddlMetric.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.ddlMetric.Cursor = System.Windows.Forms.Cursors.Default
        Me.ddlMetric.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ddlMetric.ForeColor = System.Drawing.SystemColors.MenuText
        Me.ddlMetric.FormattingEnabled = True
        Me.ddlMetric.Location = New System.Drawing.Point(286, 33)
        Me.ddlMetric.Name = "ddlMetric"
        Me.ddlMetric.Size = New System.Drawing.Size(97, 32)
        Me.ddlMetric.TabIndex = 2
        Me.ddlMetric.Text = "yards"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.txtdistance)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.ddlMetric)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(394, 77)
        Me.Panel1.TabIndex = 22
        '
        'txtdistance
        '
        Me.txtdistance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtdistance.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdistance.Location = New System.Drawing.Point(8, 33)
        Me.txtdistance.Name = "txtdistance"
        Me.txtdistance.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtdistance.Size = New System.Drawing.Size(268, 32)
        Me.txtdistance.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label7.Location = New System.Drawing.Point(8, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(112, 29)
        Me.Label7.TabIndex = 26
        Me.Label7.Text = "Distance:"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.ddlTimeSecond)
        Me.Panel2.Controls.Add(Me.ddlTimeHour)
        Me.Panel2.Controls.Add(Me.ddlTimeMinute)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Location = New System.Drawing.Point(56, 109)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(277, 121)
        Me.Panel2.TabIndex = 23
        '
        'ddlTimeSecond
        '
        Me.ddlTimeSecond.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.ddlTimeSecond.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ddlTimeSecond.Location = New System.Drawing.Point(185, 39)
        Me.ddlTimeSecond.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.ddlTimeSecond.Name = "ddlTimeSecond"
        Me.ddlTimeSecond.Size = New System.Drawing.Size(69, 44)
        Me.ddlTimeSecond.TabIndex = 5
        '
        'ddlTimeHour
        '
        Me.ddlTimeHour.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.ddlTimeHour.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ddlTimeHour.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ddlTimeHour.Location = New System.Drawing.Point(13, 39)
        Me.ddlTimeHour.Name = "ddlTimeHour"
        Me.ddlTimeHour.Size = New System.Drawing.Size(69, 44)
        Me.ddlTimeHour.TabIndex = 3
        '
        'ddlTimeMinute
        '
        Me.ddlTimeMinute.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.ddlTimeMinute.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ddlTimeMinute.Location = New System.Drawing.Point(99, 39)
        Me.ddlTimeMinute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.ddlTimeMinute.Name = "ddlTimeMinute"
        Me.ddlTimeMinute.Size = New System.Drawing.Size(69, 44)
        Me.ddlTimeMinute.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label4.Location = New System.Drawing.Point(199, 87)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 24)
        Me.Label4.TabIndex = 29
        Me.Label4.Text = "Sec"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label2.Location = New System.Drawing.Point(107, 86)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 24)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "Min"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label1.Location = New System.Drawing.Point(17, 87)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 24)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "Hour"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label3.Location = New System.Drawing.Point(8, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(146, 29)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Finish Time:"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.lbldistanceyardsVALUE)
        Me.Panel3.Controls.Add(Me.lbldistancemilesVALUE)
        Me.Panel3.Controls.Add(Me.lbltime100yardsVALUE)
        Me.Panel3.Controls.Add(Me.lbltimemileVALUE)
        Me.Panel3.Controls.Add(Me.lbltimemphVALUE)
        Me.Panel3.Controls.Add(Me.lbldistancemetersVALUE)
        Me.Panel3.Controls.Add(Me.lbldistancekmVALUE)
        Me.Panel3.Controls.Add(Me.lbltime100mVALUE)
        Me.Panel3.Controls.Add(Me.lbltimekmVALUE)
        Me.Panel3.Controls.Add(Me.lbltimekmhourVALUE)
        Me.Panel3.Controls.Add(Me.lbldistanceyards)
        Me.Panel3.Controls.Add(Me.lbldistancemiles)
        Me.Panel3.Controls.Add(Me.lbltime100yards)
        Me.Panel3.Controls.Add(Me.lbltimemile)
        Me.Panel3.Controls.Add(Me.lbltimemph)
        Me.Panel3.Controls.Add(Me.lbldistancemeters)
        Me.Panel3.Controls.Add(Me.lbldistancekm)
        Me.Panel3.Controls.Add(Me.lbltime100m)
        Me.Panel3.Controls.Add(Me.lbltimekm)
        Me.Panel3.Controls.Add(Me.lbltimekmhour)
        Me.Panel3.Location = New System.Drawing.Point(12, 248)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(394, 203)
        Me.Panel3.TabIndex = 24
        '
        'lbldistanceyardsVALUE
        '
        Me.lbldistanceyardsVALUE.AutoSize = True
        Me.lbldistanceyardsVALUE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldistanceyardsVALUE.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lbldistanceyardsVALUE.Location = New System.Drawing.Point(231, 157)
        Me.lbldistanceyardsVALUE.Name = "lbldistanceyardsVALUE"
        Me.lbldistanceyardsVALUE.Size = New System.Drawing.Size(14, 15)
        Me.lbldistanceyardsVALUE.TabIndex = 19
        Me.lbldistanceyardsVALUE.Text = "0"
        '
        'lbldistancemilesVALUE
        '
        Me.lbldistancemilesVALUE.AutoSize = True
        Me.lbldistancemilesVALUE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldistancemilesVALUE.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lbldistancemilesVALUE.Location = New System.Drawing.Point(231, 126)
        Me.lbldistancemilesVALUE.Name = "lbldistancemilesVALUE"
        Me.lbldistancemilesVALUE.Size = New System.Drawing.Size(14, 15)
        Me.lbldistancemilesVALUE.TabIndex = 18
        Me.lbldistancemilesVALUE.Text = "0"
        '
        'lbltime100yardsVALUE
        '
        Me.lbltime100yardsVALUE.AutoSize = True
        Me.lbltime100yardsVALUE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltime100yardsVALUE.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lbltime100yardsVALUE.Location = New System.Drawing.Point(231, 92)
        Me.lbltime100yardsVALUE.Name = "lbltime100yardsVALUE"
        Me.lbltime100yardsVALUE.Size = New System.Drawing.Size(24, 15)
        Me.lbltime100yardsVALUE.TabIndex = 17
        Me.lbltime100yardsVALUE.Text = "0.0"
        '
        'lbltimemileVALUE
        '
        Me.lbltimemileVALUE.AutoSize = True
        Me.lbltimemileVALUE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltimemileVALUE.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lbltimemileVALUE.Location = New System.Drawing.Point(231, 56)
        Me.lbltimemileVALUE.Name = "lbltimemileVALUE"
        Me.lbltimemileVALUE.Size = New System.Drawing.Size(55, 15)
        Me.lbltimemileVALUE.TabIndex = 16
        Me.lbltimemileVALUE.Text = "00:00:00"
        '
        'lbltimemphVALUE
        '
        Me.lbltimemphVALUE.AutoSize = True
        Me.lbltimemphVALUE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltimemphVALUE.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lbltimemphVALUE.Location = New System.Drawing.Point(231, 25)
        Me.lbltimemphVALUE.Name = "lbltimemphVALUE"
        Me.lbltimemphVALUE.Size = New System.Drawing.Size(24, 15)
        Me.lbltimemphVALUE.TabIndex = 15
        Me.lbltimemphVALUE.Text = "0.0"
        '
        'lbldistancemetersVALUE
        '
        Me.lbldistancemetersVALUE.AutoSize = True
        Me.lbldistancemetersVALUE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldistancemetersVALUE.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lbldistancemetersVALUE.Location = New System.Drawing.Point(37, 157)
        Me.lbldistancemetersVALUE.Name = "lbldistancemetersVALUE"
        Me.lbldistancemetersVALUE.Size = New System.Drawing.Size(14, 15)
        Me.lbldistancemetersVALUE.TabIndex = 14
        Me.lbldistancemetersVALUE.Text = "0"
        Me.lbldistancemetersVALUE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbldistancekmVALUE
        '
        Me.lbldistancekmVALUE.AutoSize = True
        Me.lbldistancekmVALUE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldistancekmVALUE.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lbldistancekmVALUE.Location = New System.Drawing.Point(37, 126)
        Me.lbldistancekmVALUE.Name = "lbldistancekmVALUE"
        Me.lbldistancekmVALUE.Size = New System.Drawing.Size(14, 15)
        Me.lbldistancekmVALUE.TabIndex = 13
        Me.lbldistancekmVALUE.Text = "0"
        Me.lbldistancekmVALUE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltime100mVALUE
        '
        Me.lbltime100mVALUE.AutoSize = True
        Me.lbltime100mVALUE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltime100mVALUE.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lbltime100mVALUE.Location = New System.Drawing.Point(37, 92)
        Me.lbltime100mVALUE.Name = "lbltime100mVALUE"
        Me.lbltime100mVALUE.Size = New System.Drawing.Size(24, 15)
        Me.lbltime100mVALUE.TabIndex = 12
        Me.lbltime100mVALUE.Text = "0.0"
        Me.lbltime100mVALUE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltimekmVALUE
        '
        Me.lbltimekmVALUE.AutoSize = True
        Me.lbltimekmVALUE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltimekmVALUE.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lbltimekmVALUE.Location = New System.Drawing.Point(37, 56)
        Me.lbltimekmVALUE.Name = "lbltimekmVALUE"
        Me.lbltimekmVALUE.Size = New System.Drawing.Size(55, 15)
        Me.lbltimekmVALUE.TabIndex = 11
        Me.lbltimekmVALUE.Text = "00:00:00"
        Me.lbltimekmVALUE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltimekmhourVALUE
        '
        Me.lbltimekmhourVALUE.AutoSize = True
        Me.lbltimekmhourVALUE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltimekmhourVALUE.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lbltimekmhourVALUE.Location = New System.Drawing.Point(37, 25)
        Me.lbltimekmhourVALUE.Name = "lbltimekmhourVALUE"
        Me.lbltimekmhourVALUE.Size = New System.Drawing.Size(24, 15)
        Me.lbltimekmhourVALUE.TabIndex = 10
        Me.lbltimekmhourVALUE.Text = "0.0"
        Me.lbltimekmhourVALUE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbldistanceyards
        '
        Me.lbldistanceyards.AutoSize = True
        Me.lbldistanceyards.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldistanceyards.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lbldistanceyards.Location = New System.Drawing.Point(291, 157)
        Me.lbldistanceyards.Name = "lbldistanceyards"
        Me.lbldistanceyards.Size = New System.Drawing.Size(41, 15)
        Me.lbldistanceyards.TabIndex = 9
        Me.lbldistanceyards.Text = "yards"
        '
        'lbldistancemiles
        '
        Me.lbldistancemiles.AutoSize = True
        Me.lbldistancemiles.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldistancemiles.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lbldistancemiles.Location = New System.Drawing.Point(291, 126)
        Me.lbldistancemiles.Name = "lbldistancemiles"
        Me.lbldistancemiles.Size = New System.Drawing.Size(42, 15)
        Me.lbldistancemiles.TabIndex = 8
        Me.lbldistancemiles.Text = "miles"
        '
        'lbltime100yards
        '
        Me.lbltime100yards.AutoSize = True
        Me.lbltime100yards.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltime100yards.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lbltime100yards.Location = New System.Drawing.Point(291, 92)
        Me.lbltime100yards.Name = "lbltime100yards"
        Me.lbltime100yards.Size = New System.Drawing.Size(53, 15)
        Me.lbltime100yards.TabIndex = 7
        Me.lbltime100yards.Text = "/100 yd"
        '
        'lbltimemile
        '
        Me.lbltimemile.AutoSize = True
        Me.lbltimemile.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltimemile.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lbltimemile.Location = New System.Drawing.Point(291, 56)
        Me.lbltimemile.Name = "lbltimemile"
        Me.lbltimemile.Size = New System.Drawing.Size(39, 15)
        Me.lbltimemile.TabIndex = 6
        Me.lbltimemile.Text = "/mile"
        '
        'lbltimemph
        '
        Me.lbltimemph.AutoSize = True
        Me.lbltimemph.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltimemph.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lbltimemph.Location = New System.Drawing.Point(291, 25)
        Me.lbltimemph.Name = "lbltimemph"
        Me.lbltimemph.Size = New System.Drawing.Size(35, 15)
        Me.lbltimemph.TabIndex = 5
        Me.lbltimemph.Text = "mph"
        '
        'lbldistancemeters
        '
        Me.lbldistancemeters.AutoSize = True
        Me.lbldistancemeters.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldistancemeters.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lbldistancemeters.Location = New System.Drawing.Point(100, 157)
        Me.lbldistancemeters.Name = "lbldistancemeters"
        Me.lbldistancemeters.Size = New System.Drawing.Size(51, 15)
        Me.lbldistancemeters.TabIndex = 4
        Me.lbldistancemeters.Text = "meters"
        '
        'lbldistancekm
        '
        Me.lbldistancekm.AutoSize = True
        Me.lbldistancekm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldistancekm.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lbldistancekm.Location = New System.Drawing.Point(100, 126)
        Me.lbldistancekm.Name = "lbldistancekm"
        Me.lbldistancekm.Size = New System.Drawing.Size(26, 15)
        Me.lbldistancekm.TabIndex = 3
        Me.lbldistancekm.Text = "km"
        '
        'lbltime100m
        '
        Me.lbltime100m.AutoSize = True
        Me.lbltime100m.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltime100m.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lbltime100m.Location = New System.Drawing.Point(100, 92)
        Me.lbltime100m.Name = "lbltime100m"
        Me.lbltime100m.Size = New System.Drawing.Size(47, 15)
        Me.lbltime100m.TabIndex = 2
        Me.lbltime100m.Text = "/100m"
        '
        'lbltimekm
        '
        Me.lbltimekm.AutoSize = True
        Me.lbltimekm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltimekm.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lbltimekm.Location = New System.Drawing.Point(100, 56)
        Me.lbltimekm.Name = "lbltimekm"
        Me.lbltimekm.Size = New System.Drawing.Size(30, 15)
        Me.lbltimekm.TabIndex = 1
        Me.lbltimekm.Text = "/km"
        '
        'lbltimekmhour
        '
        Me.lbltimekmhour.AutoSize = True
        Me.lbltimekmhour.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltimekmhour.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lbltimekmhour.Location = New System.Drawing.Point(100, 25)
        Me.lbltimekmhour.Name = "lbltimekmhour"
        Me.lbltimekmhour.Size = New System.Drawing.Size(43, 15)
        Me.lbltimekmhour.TabIndex = 0
        Me.lbltimekmhour.Text = "km/hr"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.CadetBlue
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Button13)
        Me.Panel4.Controls.Add(Me.Button14)
        Me.Panel4.Controls.Add(Me.Button15)
        Me.Panel4.Controls.Add(Me.Button10)
        Me.Panel4.Controls.Add(Me.Button11)
        Me.Panel4.Controls.Add(Me.Button12)
        Me.Panel4.Controls.Add(Me.Button7)
        Me.Panel4.Controls.Add(Me.Button8)
        Me.Panel4.Controls.Add(Me.Button9)
        Me.Panel4.Controls.Add(Me.Button4)
        Me.Panel4.Controls.Add(Me.Button5)
        Me.Panel4.Controls.Add(Me.Button6)
        Me.Panel4.Controls.Add(Me.btn2_5km)
        Me.Panel4.Controls.Add(Me.Button2)
        Me.Panel4.Controls.Add(Me.Button1)
        Me.Panel4.Controls.Add(Me.Label14)
        Me.Panel4.Controls.Add(Me.Label13)
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Location = New System.Drawing.Point(425, 12)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(424, 439)
        Me.Panel4.TabIndex = 25
        '
        'Button13
        '
        Me.Button13.AccessibleDescription = "42.2km"
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.Location = New System.Drawing.Point(337, 362)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(63, 56)
        Me.Button13.TabIndex = 50
        Me.Button13.Text = "42.2km (26.2mi)"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.AccessibleDescription = "180km"
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.Location = New System.Drawing.Point(255, 362)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(63, 56)
        Me.Button14.TabIndex = 49
        Me.Button14.Text = "180km (112mi)"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.AccessibleDescription = "3.86km"
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.Location = New System.Drawing.Point(170, 362)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(63, 56)
        Me.Button15.TabIndex = 48
        Me.Button15.Text = "3.86km (2.4mi)"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.AccessibleDescription = "21.09km"
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(337, 292)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(63, 56)
        Me.Button10.TabIndex = 47
        Me.Button10.Text = "21.09km (13.1mi)"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.AccessibleDescription = "90km"
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.Location = New System.Drawing.Point(255, 292)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(63, 56)
        Me.Button11.TabIndex = 46
        Me.Button11.Text = "90km (56mi)"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.AccessibleDescription = "1.93km"
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.Location = New System.Drawing.Point(170, 292)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(63, 56)
        Me.Button12.TabIndex = 45
        Me.Button12.Text = "1.93km (1.2mi)"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.AccessibleDescription = "10km"
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(337, 220)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(63, 56)
        Me.Button7.TabIndex = 44
        Me.Button7.Text = "10km (6.2mi)"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.AccessibleDescription = "40km"
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(255, 220)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(63, 56)
        Me.Button8.TabIndex = 43
        Me.Button8.Text = "40km (24.8mi)"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.AccessibleDescription = "1.5km"
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(170, 220)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(63, 56)
        Me.Button9.TabIndex = 42
        Me.Button9.Text = "1.5km (0.93mi)"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.AccessibleDescription = "5km"
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(337, 152)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(63, 56)
        Me.Button4.TabIndex = 41
        Me.Button4.Text = "5km (3.1mi)"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.AccessibleDescription = "20km"
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(255, 152)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(63, 56)
        Me.Button5.TabIndex = 40
        Me.Button5.Text = "20km (12.4mi)"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.AccessibleDescription = "750m"
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(170, 152)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(63, 56)
        Me.Button6.TabIndex = 39
        Me.Button6.Text = "750m (0.47mi)"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'btn2_5km
        '
        Me.btn2_5km.AccessibleDescription = "2.5km"
        Me.btn2_5km.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn2_5km.Location = New System.Drawing.Point(337, 75)
        Me.btn2_5km.Name = "btn2_5km"
        Me.btn2_5km.Size = New System.Drawing.Size(63, 56)
        Me.btn2_5km.TabIndex = 38
        Me.btn2_5km.Text = "2.5km (1.5mi)"
        Me.btn2_5km.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.AccessibleDescription = "10km"
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(255, 75)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(63, 56)
        Me.Button2.TabIndex = 37
        Me.Button2.Text = "10km (6.2mi)"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.AccessibleDescription = "400m"
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(170, 75)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(63, 56)
        Me.Button1.TabIndex = 35
        Me.Button1.Text = "400m (0.25mi)"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label14.Location = New System.Drawing.Point(342, 42)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(45, 24)
        Me.Label14.TabIndex = 34
        Me.Label14.Text = "Run"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label13.Location = New System.Drawing.Point(262, 42)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(46, 24)
        Me.Label13.TabIndex = 33
        Me.Label13.Text = "Bike"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label12.Location = New System.Drawing.Point(177, 42)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 24)
        Me.Label12.TabIndex = 32
        Me.Label12.Text = "Swim"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label11.Location = New System.Drawing.Point(23, 376)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(79, 24)
        Me.Label11.TabIndex = 31
        Me.Label11.Text = "Ironman"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label10.Location = New System.Drawing.Point(23, 306)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(116, 24)
        Me.Label10.TabIndex = 30
        Me.Label10.Text = "Half Ironman"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label9.Location = New System.Drawing.Point(23, 235)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(79, 24)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "Olympic"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label8.Location = New System.Drawing.Point(23, 166)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(58, 24)
        Me.Label8.TabIndex = 28
        Me.Label8.Text = "Sprint"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label6.Location = New System.Drawing.Point(23, 89)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(114, 24)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "Super Sprint"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label5.Location = New System.Drawing.Point(9, 11)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(160, 29)
        Me.Label5.TabIndex = 26
        Me.Label5.Text = "Tri Distances:"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(863, 464)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Form1"
        Me.Text = "TriCalc"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.ddlTimeSecond, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ddlTimeHour, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ddlTimeMinute, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ddlMetric As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lbldistanceyards As System.Windows.Forms.Label
    Friend WithEvents lbldistancemiles As System.Windows.Forms.Label
    Friend WithEvents lbltime100yards As System.Windows.Forms.Label
    Friend WithEvents lbltimemile As System.Windows.Forms.Label
    Friend WithEvents lbltimemph As System.Windows.Forms.Label
    Friend WithEvents lbldistancemeters As System.Windows.Forms.Label
    Friend WithEvents lbldistancekm As System.Windows.Forms.Label
    Friend WithEvents lbltime100m As System.Windows.Forms.Label
    Friend WithEvents lbltimekm As System.Windows.Forms.Label
    Friend WithEvents lbltimekmhour As System.Windows.Forms.Label
    Friend WithEvents lbltimekmhourVALUE As System.Windows.Forms.Label
    Friend WithEvents lbldistancemetersVALUE As System.Windows.Forms.Label
    Friend WithEvents lbldistancekmVALUE As System.Windows.Forms.Label
    Friend WithEvents lbltime100mVALUE As System.Windows.Forms.Label
    Friend WithEvents lbltimekmVALUE As System.Windows.Forms.Label
    Friend WithEvents lbldistanceyardsVALUE As System.Windows.Forms.Label
    Friend WithEvents lbldistancemilesVALUE As System.Windows.Forms.Label
    Friend WithEvents lbltime100yardsVALUE As System.Windows.Forms.Label
    Friend WithEvents lbltimemileVALUE As System.Windows.Forms.Label
    Friend WithEvents lbltimemphVALUE As System.Windows.Forms.Label
    Friend WithEvents txtdistance As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ddlTimeHour As System.Windows.Forms.NumericUpDown
    Friend WithEvents ddlTimeSecond As System.Windows.Forms.NumericUpDown
    Friend WithEvents ddlTimeMinute As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents btn2_5km As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label

End Class
