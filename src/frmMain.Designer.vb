Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Этот код требуется для конструктора форм Windows Forms
    'Можно изменять его с помощью конструктора форм
    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.tlpScore = New System.Windows.Forms.TableLayoutPanel
        Me.txtNameL = New System.Windows.Forms.TextBox
        Me.lblHistoryL = New System.Windows.Forms.Label
        Me.tlpWarningsR = New System.Windows.Forms.TableLayoutPanel
        Me.chkWarningR8 = New System.Windows.Forms.CheckBox
        Me.chkWarningR7 = New System.Windows.Forms.CheckBox
        Me.chkWarningR6 = New System.Windows.Forms.CheckBox
        Me.chkWarningR5 = New System.Windows.Forms.CheckBox
        Me.chkWarningR4 = New System.Windows.Forms.CheckBox
        Me.chkWarningR3 = New System.Windows.Forms.CheckBox
        Me.chkWarningR2 = New System.Windows.Forms.CheckBox
        Me.chkWarningR1 = New System.Windows.Forms.CheckBox
        Me.chkWaitingTimeR = New System.Windows.Forms.CheckBox
        Me.tlpPlusMinusL = New System.Windows.Forms.TableLayoutPanel
        Me.btnL3 = New System.Windows.Forms.Button
        Me.btnL2 = New System.Windows.Forms.Button
        Me.btnL7 = New System.Windows.Forms.Button
        Me.btnL6 = New System.Windows.Forms.Button
        Me.btnL5 = New System.Windows.Forms.Button
        Me.btnL4 = New System.Windows.Forms.Button
        Me.btnL1 = New System.Windows.Forms.Button
        Me.lblScoreR = New System.Windows.Forms.Label
        Me.lblScoreL = New System.Windows.Forms.Label
        Me.tlpPlusMinusR = New System.Windows.Forms.TableLayoutPanel
        Me.btnR3 = New System.Windows.Forms.Button
        Me.btnR2 = New System.Windows.Forms.Button
        Me.btnR7 = New System.Windows.Forms.Button
        Me.btnR6 = New System.Windows.Forms.Button
        Me.btnR5 = New System.Windows.Forms.Button
        Me.btnR4 = New System.Windows.Forms.Button
        Me.btnR1 = New System.Windows.Forms.Button
        Me.chkWaitingTimeL = New System.Windows.Forms.CheckBox
        Me.txtNameR = New System.Windows.Forms.TextBox
        Me.tlpWarningsL = New System.Windows.Forms.TableLayoutPanel
        Me.chkWarningL8 = New System.Windows.Forms.CheckBox
        Me.chkWarningL7 = New System.Windows.Forms.CheckBox
        Me.chkWarningL6 = New System.Windows.Forms.CheckBox
        Me.chkWarningL5 = New System.Windows.Forms.CheckBox
        Me.chkWarningL4 = New System.Windows.Forms.CheckBox
        Me.chkWarningL3 = New System.Windows.Forms.CheckBox
        Me.chkWarningL2 = New System.Windows.Forms.CheckBox
        Me.chkWarningL1 = New System.Windows.Forms.CheckBox
        Me.lblHistoryR = New System.Windows.Forms.Label
        Me.btnResetScore = New System.Windows.Forms.Button
        Me.pnlSign = New System.Windows.Forms.Panel
        Me.rbMinus = New System.Windows.Forms.RadioButton
        Me.rbPlus = New System.Windows.Forms.RadioButton
        Me.btnStartStop = New System.Windows.Forms.Button
        Me.tmrMain = New System.Windows.Forms.Timer(Me.components)
        Me.tlpTop = New System.Windows.Forms.TableLayoutPanel
        Me.chkTatamiL = New System.Windows.Forms.CheckBox
        Me.lblTypeTime = New System.Windows.Forms.Label
        Me.tlpCategory = New System.Windows.Forms.TableLayoutPanel
        Me.pnlCategory = New System.Windows.Forms.Panel
        Me.pnlWeight = New System.Windows.Forms.Panel
        Me.tlpWeight = New System.Windows.Forms.TableLayoutPanel
        Me.lblKg = New System.Windows.Forms.Label
        Me.nudWeight = New System.Windows.Forms.NumericUpDown
        Me.pnlOverTo = New System.Windows.Forms.Panel
        Me.rbWeightOver = New System.Windows.Forms.RadioButton
        Me.rbWeightTo = New System.Windows.Forms.RadioButton
        Me.pnlYears = New System.Windows.Forms.Panel
        Me.tlpYears = New System.Windows.Forms.TableLayoutPanel
        Me.nudYearsFrom = New System.Windows.Forms.NumericUpDown
        Me.nudYearsTo = New System.Windows.Forms.NumericUpDown
        Me.lblYears = New System.Windows.Forms.Label
        Me.pnlSex = New System.Windows.Forms.Panel
        Me.rbFemale = New System.Windows.Forms.RadioButton
        Me.rbMale = New System.Windows.Forms.RadioButton
        Me.chkVeterans = New System.Windows.Forms.CheckBox
        Me.txtCompletitionName = New System.Windows.Forms.TextBox
        Me.nudNumberTatamiR = New System.Windows.Forms.NumericUpDown
        Me.nudNumberTatamiL = New System.Windows.Forms.NumericUpDown
        Me.chkTatamiR = New System.Windows.Forms.CheckBox
        Me.lblTime = New System.Windows.Forms.Label
        Me.nudBasicTimeMin = New System.Windows.Forms.NumericUpDown
        Me.nudOverTimeMin = New System.Windows.Forms.NumericUpDown
        Me.gbTime = New System.Windows.Forms.GroupBox
        Me.nudWaitingTimeSec = New System.Windows.Forms.NumericUpDown
        Me.lblWaitingTimeSec = New System.Windows.Forms.Label
        Me.nudOverTimeSec = New System.Windows.Forms.NumericUpDown
        Me.lblOverTimeSec = New System.Windows.Forms.Label
        Me.nudBasicTimeSec = New System.Windows.Forms.NumericUpDown
        Me.rbWaitingTime = New System.Windows.Forms.RadioButton
        Me.rbOverTime = New System.Windows.Forms.RadioButton
        Me.rbBasicTime = New System.Windows.Forms.RadioButton
        Me.nudWaitingTimeMin = New System.Windows.Forms.NumericUpDown
        Me.rbToActionTime = New System.Windows.Forms.RadioButton
        Me.lblBasicTimeSec = New System.Windows.Forms.Label
        Me.lblBasicTimeMin = New System.Windows.Forms.Label
        Me.lblWaitingTimeMin = New System.Windows.Forms.Label
        Me.lblOverTimeMin = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnEnd = New System.Windows.Forms.Button
        Me.btnBackColorL = New System.Windows.Forms.Button
        Me.btnForeColorL = New System.Windows.Forms.Button
        Me.btnForeColorR = New System.Windows.Forms.Button
        Me.btnBackColorR = New System.Windows.Forms.Button
        Me.btnDefColors = New System.Windows.Forms.Button
        Me.btnScoreBoard = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnResetTime = New System.Windows.Forms.Button
        Me.btnResetWarnings = New System.Windows.Forms.Button
        Me.btnResetHistory = New System.Windows.Forms.Button
        Me.btnForeColorT = New System.Windows.Forms.Button
        Me.btnBackColorT = New System.Windows.Forms.Button
        Me.tmrWaitingL = New System.Windows.Forms.Timer(Me.components)
        Me.tmrWaitingR = New System.Windows.Forms.Timer(Me.components)
        Me.tlpMain = New System.Windows.Forms.TableLayoutPanel
        Me.tmrBlink = New System.Windows.Forms.Timer(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.lblStatus = New System.Windows.Forms.ToolStripStatusLabel
        Me.cdColor = New System.Windows.Forms.ColorDialog
        Me.ShortcutKeys = New System.Windows.Forms.MenuStrip
        Me.mnuPlusMinus = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuL1 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuL2 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuL3 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuL4 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuL5 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuL6 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuL7 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuR1 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuR2 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuR3 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuR4 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuR5 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuR6 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuR7 = New System.Windows.Forms.ToolStripMenuItem
        Me.StartStopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuStartStop = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEnd = New System.Windows.Forms.ToolStripMenuItem
        Me.gbReset = New System.Windows.Forms.GroupBox
        Me.ilIcon48 = New System.Windows.Forms.ImageList(Me.components)
        Me.tlpScore.SuspendLayout()
        Me.tlpWarningsR.SuspendLayout()
        Me.tlpPlusMinusL.SuspendLayout()
        Me.tlpPlusMinusR.SuspendLayout()
        Me.tlpWarningsL.SuspendLayout()
        Me.pnlSign.SuspendLayout()
        Me.tlpTop.SuspendLayout()
        Me.tlpCategory.SuspendLayout()
        Me.pnlCategory.SuspendLayout()
        Me.pnlWeight.SuspendLayout()
        Me.tlpWeight.SuspendLayout()
        CType(Me.nudWeight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOverTo.SuspendLayout()
        Me.pnlYears.SuspendLayout()
        Me.tlpYears.SuspendLayout()
        CType(Me.nudYearsFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudYearsTo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSex.SuspendLayout()
        CType(Me.nudNumberTatamiR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudNumberTatamiL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudBasicTimeMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudOverTimeMin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbTime.SuspendLayout()
        CType(Me.nudWaitingTimeSec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudOverTimeSec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudBasicTimeSec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudWaitingTimeMin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tlpMain.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ShortcutKeys.SuspendLayout()
        Me.gbReset.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlpScore
        '
        Me.tlpScore.ColumnCount = 2
        Me.tlpScore.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpScore.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpScore.Controls.Add(Me.txtNameL, 0, 1)
        Me.tlpScore.Controls.Add(Me.lblHistoryL, 0, 2)
        Me.tlpScore.Controls.Add(Me.tlpWarningsR, 1, 5)
        Me.tlpScore.Controls.Add(Me.chkWaitingTimeR, 1, 0)
        Me.tlpScore.Controls.Add(Me.tlpPlusMinusL, 0, 4)
        Me.tlpScore.Controls.Add(Me.lblScoreR, 1, 3)
        Me.tlpScore.Controls.Add(Me.lblScoreL, 0, 3)
        Me.tlpScore.Controls.Add(Me.tlpPlusMinusR, 1, 4)
        Me.tlpScore.Controls.Add(Me.chkWaitingTimeL, 0, 0)
        Me.tlpScore.Controls.Add(Me.txtNameR, 1, 1)
        Me.tlpScore.Controls.Add(Me.tlpWarningsL, 0, 5)
        Me.tlpScore.Controls.Add(Me.lblHistoryR, 1, 2)
        Me.tlpScore.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpScore.Location = New System.Drawing.Point(0, 122)
        Me.tlpScore.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpScore.Name = "tlpScore"
        Me.tlpScore.RowCount = 6
        Me.tlpScore.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlpScore.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlpScore.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlpScore.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpScore.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.tlpScore.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpScore.Size = New System.Drawing.Size(894, 368)
        Me.tlpScore.TabIndex = 0
        '
        'txtNameL
        '
        Me.txtNameL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNameL.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtNameL.Location = New System.Drawing.Point(0, 30)
        Me.txtNameL.Margin = New System.Windows.Forms.Padding(0)
        Me.txtNameL.Name = "txtNameL"
        Me.txtNameL.Size = New System.Drawing.Size(447, 34)
        Me.txtNameL.TabIndex = 2
        Me.txtNameL.Text = "Фамилия спортсмена"
        Me.txtNameL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtNameL, "Фамилия и другие данные спортсмена")
        '
        'lblHistoryL
        '
        Me.lblHistoryL.BackColor = System.Drawing.Color.Silver
        Me.lblHistoryL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblHistoryL.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblHistoryL.ForeColor = System.Drawing.Color.Red
        Me.lblHistoryL.Location = New System.Drawing.Point(0, 60)
        Me.lblHistoryL.Margin = New System.Windows.Forms.Padding(0)
        Me.lblHistoryL.Name = "lblHistoryL"
        Me.lblHistoryL.Size = New System.Drawing.Size(447, 30)
        Me.lblHistoryL.TabIndex = 4
        Me.lblHistoryL.Text = "История очков"
        Me.lblHistoryL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lblHistoryL, "История очков")
        '
        'tlpWarningsR
        '
        Me.tlpWarningsR.ColumnCount = 9
        Me.tlpWarningsR.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.0!))
        Me.tlpWarningsR.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.0!))
        Me.tlpWarningsR.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.0!))
        Me.tlpWarningsR.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.0!))
        Me.tlpWarningsR.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 2.0!))
        Me.tlpWarningsR.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.0!))
        Me.tlpWarningsR.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.0!))
        Me.tlpWarningsR.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.0!))
        Me.tlpWarningsR.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.0!))
        Me.tlpWarningsR.Controls.Add(Me.chkWarningR8, 8, 0)
        Me.tlpWarningsR.Controls.Add(Me.chkWarningR7, 7, 0)
        Me.tlpWarningsR.Controls.Add(Me.chkWarningR6, 6, 0)
        Me.tlpWarningsR.Controls.Add(Me.chkWarningR5, 5, 0)
        Me.tlpWarningsR.Controls.Add(Me.chkWarningR4, 3, 0)
        Me.tlpWarningsR.Controls.Add(Me.chkWarningR3, 2, 0)
        Me.tlpWarningsR.Controls.Add(Me.chkWarningR2, 1, 0)
        Me.tlpWarningsR.Controls.Add(Me.chkWarningR1, 0, 0)
        Me.tlpWarningsR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpWarningsR.Location = New System.Drawing.Point(449, 343)
        Me.tlpWarningsR.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.tlpWarningsR.Name = "tlpWarningsR"
        Me.tlpWarningsR.RowCount = 1
        Me.tlpWarningsR.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpWarningsR.Size = New System.Drawing.Size(445, 25)
        Me.tlpWarningsR.TabIndex = 9
        '
        'chkWarningR8
        '
        Me.chkWarningR8.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkWarningR8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkWarningR8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chkWarningR8.Location = New System.Drawing.Point(392, 0)
        Me.chkWarningR8.Margin = New System.Windows.Forms.Padding(0)
        Me.chkWarningR8.Name = "chkWarningR8"
        Me.chkWarningR8.Size = New System.Drawing.Size(53, 25)
        Me.chkWarningR8.TabIndex = 7
        Me.chkWarningR8.Text = "2 Хан."
        Me.chkWarningR8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.chkWarningR8, "2 Хансоку")
        Me.chkWarningR8.UseVisualStyleBackColor = True
        '
        'chkWarningR7
        '
        Me.chkWarningR7.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkWarningR7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkWarningR7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chkWarningR7.Location = New System.Drawing.Point(317, 0)
        Me.chkWarningR7.Margin = New System.Windows.Forms.Padding(0)
        Me.chkWarningR7.Name = "chkWarningR7"
        Me.chkWarningR7.Size = New System.Drawing.Size(75, 25)
        Me.chkWarningR7.TabIndex = 6
        Me.chkWarningR7.Text = "2 Хан. Чуй"
        Me.chkWarningR7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.chkWarningR7, "2 Хансоку Чуй")
        Me.chkWarningR7.UseVisualStyleBackColor = True
        '
        'chkWarningR6
        '
        Me.chkWarningR6.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkWarningR6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkWarningR6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chkWarningR6.Location = New System.Drawing.Point(269, 0)
        Me.chkWarningR6.Margin = New System.Windows.Forms.Padding(0)
        Me.chkWarningR6.Name = "chkWarningR6"
        Me.chkWarningR6.Size = New System.Drawing.Size(48, 25)
        Me.chkWarningR6.TabIndex = 5
        Me.chkWarningR6.Text = "2 Кей."
        Me.chkWarningR6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.chkWarningR6, "2 Кейкоку")
        Me.chkWarningR6.UseVisualStyleBackColor = True
        '
        'chkWarningR5
        '
        Me.chkWarningR5.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkWarningR5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkWarningR5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chkWarningR5.Location = New System.Drawing.Point(221, 0)
        Me.chkWarningR5.Margin = New System.Windows.Forms.Padding(0)
        Me.chkWarningR5.Name = "chkWarningR5"
        Me.chkWarningR5.Size = New System.Drawing.Size(48, 25)
        Me.chkWarningR5.TabIndex = 4
        Me.chkWarningR5.Text = "2 Чук."
        Me.chkWarningR5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.chkWarningR5, "2 Чукоку")
        Me.chkWarningR5.UseVisualStyleBackColor = True
        '
        'chkWarningR4
        '
        Me.chkWarningR4.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkWarningR4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkWarningR4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chkWarningR4.Location = New System.Drawing.Point(171, 0)
        Me.chkWarningR4.Margin = New System.Windows.Forms.Padding(0)
        Me.chkWarningR4.Name = "chkWarningR4"
        Me.chkWarningR4.Size = New System.Drawing.Size(48, 25)
        Me.chkWarningR4.TabIndex = 3
        Me.chkWarningR4.Text = "1 Хан."
        Me.chkWarningR4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.chkWarningR4, "1 Хансоку")
        Me.chkWarningR4.UseVisualStyleBackColor = True
        '
        'chkWarningR3
        '
        Me.chkWarningR3.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkWarningR3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkWarningR3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chkWarningR3.Location = New System.Drawing.Point(96, 0)
        Me.chkWarningR3.Margin = New System.Windows.Forms.Padding(0)
        Me.chkWarningR3.Name = "chkWarningR3"
        Me.chkWarningR3.Size = New System.Drawing.Size(75, 25)
        Me.chkWarningR3.TabIndex = 2
        Me.chkWarningR3.Text = "1 Хан. Чуй"
        Me.chkWarningR3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.chkWarningR3, "1 Хансоку Чуй")
        Me.chkWarningR3.UseVisualStyleBackColor = True
        '
        'chkWarningR2
        '
        Me.chkWarningR2.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkWarningR2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkWarningR2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chkWarningR2.Location = New System.Drawing.Point(48, 0)
        Me.chkWarningR2.Margin = New System.Windows.Forms.Padding(0)
        Me.chkWarningR2.Name = "chkWarningR2"
        Me.chkWarningR2.Size = New System.Drawing.Size(48, 25)
        Me.chkWarningR2.TabIndex = 1
        Me.chkWarningR2.Text = "1 Кей."
        Me.chkWarningR2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.chkWarningR2, "1 Кейкоку")
        Me.chkWarningR2.UseVisualStyleBackColor = True
        '
        'chkWarningR1
        '
        Me.chkWarningR1.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkWarningR1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkWarningR1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chkWarningR1.Location = New System.Drawing.Point(0, 0)
        Me.chkWarningR1.Margin = New System.Windows.Forms.Padding(0)
        Me.chkWarningR1.Name = "chkWarningR1"
        Me.chkWarningR1.Size = New System.Drawing.Size(48, 25)
        Me.chkWarningR1.TabIndex = 0
        Me.chkWarningR1.Text = "1 Чук."
        Me.chkWarningR1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.chkWarningR1, "1 Чукоку")
        Me.chkWarningR1.UseVisualStyleBackColor = True
        '
        'chkWaitingTimeR
        '
        Me.chkWaitingTimeR.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkWaitingTimeR.BackColor = System.Drawing.Color.Gray
        Me.chkWaitingTimeR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkWaitingTimeR.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chkWaitingTimeR.ForeColor = System.Drawing.Color.White
        Me.chkWaitingTimeR.Location = New System.Drawing.Point(447, 0)
        Me.chkWaitingTimeR.Margin = New System.Windows.Forms.Padding(0)
        Me.chkWaitingTimeR.Name = "chkWaitingTimeR"
        Me.chkWaitingTimeR.Size = New System.Drawing.Size(447, 30)
        Me.chkWaitingTimeR.TabIndex = 1
        Me.chkWaitingTimeR.Tag = "Right"
        Me.chkWaitingTimeR.Text = WAITING_R
        Me.chkWaitingTimeR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.chkWaitingTimeR, "Нажмите для начала отсчета времени ожидания")
        Me.chkWaitingTimeR.UseVisualStyleBackColor = False
        '
        'tlpPlusMinusL
        '
        Me.tlpPlusMinusL.BackColor = System.Drawing.Color.Silver
        Me.tlpPlusMinusL.ColumnCount = 7
        Me.tlpPlusMinusL.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28531!))
        Me.tlpPlusMinusL.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28531!))
        Me.tlpPlusMinusL.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28531!))
        Me.tlpPlusMinusL.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28531!))
        Me.tlpPlusMinusL.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28531!))
        Me.tlpPlusMinusL.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28531!))
        Me.tlpPlusMinusL.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28816!))
        Me.tlpPlusMinusL.Controls.Add(Me.btnL3, 2, 0)
        Me.tlpPlusMinusL.Controls.Add(Me.btnL2, 1, 0)
        Me.tlpPlusMinusL.Controls.Add(Me.btnL7, 6, 0)
        Me.tlpPlusMinusL.Controls.Add(Me.btnL6, 5, 0)
        Me.tlpPlusMinusL.Controls.Add(Me.btnL5, 4, 0)
        Me.tlpPlusMinusL.Controls.Add(Me.btnL4, 3, 0)
        Me.tlpPlusMinusL.Controls.Add(Me.btnL1, 0, 0)
        Me.tlpPlusMinusL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpPlusMinusL.Location = New System.Drawing.Point(0, 288)
        Me.tlpPlusMinusL.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpPlusMinusL.Name = "tlpPlusMinusL"
        Me.tlpPlusMinusL.RowCount = 1
        Me.tlpPlusMinusL.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpPlusMinusL.Size = New System.Drawing.Size(447, 55)
        Me.tlpPlusMinusL.TabIndex = 8
        '
        'btnL3
        '
        Me.btnL3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnL3.AutoSize = True
        Me.btnL3.BackColor = System.Drawing.Color.Silver
        Me.btnL3.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnL3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnL3.Location = New System.Drawing.Point(130, 7)
        Me.btnL3.Name = "btnL3"
        Me.btnL3.Size = New System.Drawing.Size(55, 41)
        Me.btnL3.TabIndex = 2
        Me.btnL3.Tag = "3"
        Me.btnL3.Text = "+3"
        Me.btnL3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.btnL3, "Ctrl+3")
        Me.btnL3.UseVisualStyleBackColor = False
        '
        'btnL2
        '
        Me.btnL2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnL2.AutoSize = True
        Me.btnL2.BackColor = System.Drawing.Color.Silver
        Me.btnL2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnL2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnL2.Location = New System.Drawing.Point(67, 7)
        Me.btnL2.Name = "btnL2"
        Me.btnL2.Size = New System.Drawing.Size(55, 41)
        Me.btnL2.TabIndex = 1
        Me.btnL2.Tag = "2"
        Me.btnL2.Text = "+2"
        Me.btnL2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.btnL2, "Ctrl+2")
        Me.btnL2.UseVisualStyleBackColor = False
        '
        'btnL7
        '
        Me.btnL7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnL7.AutoSize = True
        Me.btnL7.BackColor = System.Drawing.Color.Silver
        Me.btnL7.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnL7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnL7.Location = New System.Drawing.Point(385, 7)
        Me.btnL7.Name = "btnL7"
        Me.btnL7.Size = New System.Drawing.Size(55, 41)
        Me.btnL7.TabIndex = 6
        Me.btnL7.Tag = "7"
        Me.btnL7.Text = "+7"
        Me.btnL7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.btnL7, "Ctrl+7")
        Me.btnL7.UseVisualStyleBackColor = False
        '
        'btnL6
        '
        Me.btnL6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnL6.AutoSize = True
        Me.btnL6.BackColor = System.Drawing.Color.Silver
        Me.btnL6.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnL6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnL6.Location = New System.Drawing.Point(319, 7)
        Me.btnL6.Name = "btnL6"
        Me.btnL6.Size = New System.Drawing.Size(55, 41)
        Me.btnL6.TabIndex = 5
        Me.btnL6.Tag = "6"
        Me.btnL6.Text = "+6"
        Me.btnL6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.btnL6, "Ctrl+6")
        Me.btnL6.UseVisualStyleBackColor = False
        '
        'btnL5
        '
        Me.btnL5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnL5.AutoSize = True
        Me.btnL5.BackColor = System.Drawing.Color.Silver
        Me.btnL5.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnL5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnL5.Location = New System.Drawing.Point(256, 7)
        Me.btnL5.Name = "btnL5"
        Me.btnL5.Size = New System.Drawing.Size(55, 41)
        Me.btnL5.TabIndex = 4
        Me.btnL5.Tag = "5"
        Me.btnL5.Text = "+5"
        Me.btnL5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.btnL5, "Ctrl+5")
        Me.btnL5.UseVisualStyleBackColor = False
        '
        'btnL4
        '
        Me.btnL4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnL4.AutoSize = True
        Me.btnL4.BackColor = System.Drawing.Color.Silver
        Me.btnL4.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnL4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnL4.Location = New System.Drawing.Point(193, 7)
        Me.btnL4.Name = "btnL4"
        Me.btnL4.Size = New System.Drawing.Size(55, 41)
        Me.btnL4.TabIndex = 3
        Me.btnL4.Tag = "4"
        Me.btnL4.Text = "+4"
        Me.btnL4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.btnL4, "Ctrl+4")
        Me.btnL4.UseVisualStyleBackColor = False
        '
        'btnL1
        '
        Me.btnL1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnL1.AutoSize = True
        Me.btnL1.BackColor = System.Drawing.Color.Silver
        Me.btnL1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnL1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnL1.Location = New System.Drawing.Point(4, 7)
        Me.btnL1.Name = "btnL1"
        Me.btnL1.Size = New System.Drawing.Size(55, 41)
        Me.btnL1.TabIndex = 0
        Me.btnL1.Tag = "1"
        Me.btnL1.Text = "+1"
        Me.btnL1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.btnL1, "Ctrl+1")
        Me.btnL1.UseVisualStyleBackColor = False
        '
        'lblScoreR
        '
        Me.lblScoreR.BackColor = System.Drawing.Color.Gray
        Me.lblScoreR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScoreR.Font = New System.Drawing.Font("Arial Narrow", 140.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblScoreR.ForeColor = System.Drawing.Color.White
        Me.lblScoreR.Location = New System.Drawing.Point(447, 90)
        Me.lblScoreR.Margin = New System.Windows.Forms.Padding(0)
        Me.lblScoreR.Name = "lblScoreR"
        Me.lblScoreR.Size = New System.Drawing.Size(447, 198)
        Me.lblScoreR.TabIndex = 7
        Me.lblScoreR.Text = "99"
        Me.lblScoreR.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblScoreL
        '
        Me.lblScoreL.AutoSize = True
        Me.lblScoreL.BackColor = System.Drawing.Color.Silver
        Me.lblScoreL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScoreL.Font = New System.Drawing.Font("Arial Narrow", 140.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblScoreL.ForeColor = System.Drawing.Color.Red
        Me.lblScoreL.Location = New System.Drawing.Point(0, 90)
        Me.lblScoreL.Margin = New System.Windows.Forms.Padding(0)
        Me.lblScoreL.Name = "lblScoreL"
        Me.lblScoreL.Size = New System.Drawing.Size(447, 198)
        Me.lblScoreL.TabIndex = 6
        Me.lblScoreL.Text = "99"
        Me.lblScoreL.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'tlpPlusMinusR
        '
        Me.tlpPlusMinusR.BackColor = System.Drawing.Color.Gray
        Me.tlpPlusMinusR.ColumnCount = 7
        Me.tlpPlusMinusR.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28531!))
        Me.tlpPlusMinusR.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28531!))
        Me.tlpPlusMinusR.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28531!))
        Me.tlpPlusMinusR.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28531!))
        Me.tlpPlusMinusR.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28531!))
        Me.tlpPlusMinusR.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28531!))
        Me.tlpPlusMinusR.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28816!))
        Me.tlpPlusMinusR.Controls.Add(Me.btnR3, 2, 0)
        Me.tlpPlusMinusR.Controls.Add(Me.btnR2, 1, 0)
        Me.tlpPlusMinusR.Controls.Add(Me.btnR7, 6, 0)
        Me.tlpPlusMinusR.Controls.Add(Me.btnR6, 5, 0)
        Me.tlpPlusMinusR.Controls.Add(Me.btnR5, 4, 0)
        Me.tlpPlusMinusR.Controls.Add(Me.btnR4, 3, 0)
        Me.tlpPlusMinusR.Controls.Add(Me.btnR1, 0, 0)
        Me.tlpPlusMinusR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpPlusMinusR.Location = New System.Drawing.Point(447, 288)
        Me.tlpPlusMinusR.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpPlusMinusR.Name = "tlpPlusMinusR"
        Me.tlpPlusMinusR.RowCount = 1
        Me.tlpPlusMinusR.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpPlusMinusR.Size = New System.Drawing.Size(447, 55)
        Me.tlpPlusMinusR.TabIndex = 9
        '
        'btnR3
        '
        Me.btnR3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnR3.AutoSize = True
        Me.btnR3.BackColor = System.Drawing.Color.Gray
        Me.btnR3.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnR3.ForeColor = System.Drawing.Color.White
        Me.btnR3.Location = New System.Drawing.Point(130, 7)
        Me.btnR3.Name = "btnR3"
        Me.btnR3.Size = New System.Drawing.Size(55, 41)
        Me.btnR3.TabIndex = 2
        Me.btnR3.Tag = "3"
        Me.btnR3.Text = "+3"
        Me.btnR3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.btnR3, "Alt+3")
        Me.btnR3.UseVisualStyleBackColor = False
        '
        'btnR2
        '
        Me.btnR2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnR2.AutoSize = True
        Me.btnR2.BackColor = System.Drawing.Color.Gray
        Me.btnR2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnR2.ForeColor = System.Drawing.Color.White
        Me.btnR2.Location = New System.Drawing.Point(67, 7)
        Me.btnR2.Name = "btnR2"
        Me.btnR2.Size = New System.Drawing.Size(55, 41)
        Me.btnR2.TabIndex = 1
        Me.btnR2.Tag = "2"
        Me.btnR2.Text = "+2"
        Me.btnR2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.btnR2, "Alt+2")
        Me.btnR2.UseVisualStyleBackColor = False
        '
        'btnR7
        '
        Me.btnR7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnR7.AutoSize = True
        Me.btnR7.BackColor = System.Drawing.Color.Gray
        Me.btnR7.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnR7.ForeColor = System.Drawing.Color.White
        Me.btnR7.Location = New System.Drawing.Point(385, 7)
        Me.btnR7.Name = "btnR7"
        Me.btnR7.Size = New System.Drawing.Size(55, 41)
        Me.btnR7.TabIndex = 6
        Me.btnR7.Tag = "7"
        Me.btnR7.Text = "+7"
        Me.btnR7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.btnR7, "Alt+7")
        Me.btnR7.UseVisualStyleBackColor = False
        '
        'btnR6
        '
        Me.btnR6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnR6.AutoSize = True
        Me.btnR6.BackColor = System.Drawing.Color.Gray
        Me.btnR6.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnR6.ForeColor = System.Drawing.Color.White
        Me.btnR6.Location = New System.Drawing.Point(319, 7)
        Me.btnR6.Name = "btnR6"
        Me.btnR6.Size = New System.Drawing.Size(55, 41)
        Me.btnR6.TabIndex = 5
        Me.btnR6.Tag = "6"
        Me.btnR6.Text = "+6"
        Me.btnR6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.btnR6, "Alt+6")
        Me.btnR6.UseVisualStyleBackColor = False
        '
        'btnR5
        '
        Me.btnR5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnR5.AutoSize = True
        Me.btnR5.BackColor = System.Drawing.Color.Gray
        Me.btnR5.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnR5.ForeColor = System.Drawing.Color.White
        Me.btnR5.Location = New System.Drawing.Point(256, 7)
        Me.btnR5.Name = "btnR5"
        Me.btnR5.Size = New System.Drawing.Size(55, 41)
        Me.btnR5.TabIndex = 4
        Me.btnR5.Tag = "5"
        Me.btnR5.Text = "+5"
        Me.btnR5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.btnR5, "Alt+5")
        Me.btnR5.UseVisualStyleBackColor = False
        '
        'btnR4
        '
        Me.btnR4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnR4.AutoSize = True
        Me.btnR4.BackColor = System.Drawing.Color.Gray
        Me.btnR4.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnR4.ForeColor = System.Drawing.Color.White
        Me.btnR4.Location = New System.Drawing.Point(193, 7)
        Me.btnR4.Name = "btnR4"
        Me.btnR4.Size = New System.Drawing.Size(55, 41)
        Me.btnR4.TabIndex = 3
        Me.btnR4.Tag = "4"
        Me.btnR4.Text = "+4"
        Me.btnR4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.btnR4, "Alt+4")
        Me.btnR4.UseVisualStyleBackColor = False
        '
        'btnR1
        '
        Me.btnR1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnR1.AutoSize = True
        Me.btnR1.BackColor = System.Drawing.Color.Gray
        Me.btnR1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnR1.ForeColor = System.Drawing.Color.White
        Me.btnR1.Location = New System.Drawing.Point(4, 7)
        Me.btnR1.Name = "btnR1"
        Me.btnR1.Size = New System.Drawing.Size(55, 41)
        Me.btnR1.TabIndex = 0
        Me.btnR1.Tag = "1"
        Me.btnR1.Text = "+1"
        Me.btnR1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.btnR1, "Alt+1")
        Me.btnR1.UseVisualStyleBackColor = False
        '
        'chkWaitingTimeL
        '
        Me.chkWaitingTimeL.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkWaitingTimeL.BackColor = System.Drawing.Color.Silver
        Me.chkWaitingTimeL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkWaitingTimeL.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chkWaitingTimeL.ForeColor = System.Drawing.Color.Red
        Me.chkWaitingTimeL.Location = New System.Drawing.Point(0, 0)
        Me.chkWaitingTimeL.Margin = New System.Windows.Forms.Padding(0)
        Me.chkWaitingTimeL.Name = "chkWaitingTimeL"
        Me.chkWaitingTimeL.Size = New System.Drawing.Size(447, 30)
        Me.chkWaitingTimeL.TabIndex = 0
        Me.chkWaitingTimeL.Tag = "Left"
        Me.chkWaitingTimeL.Text = WAITING_L
        Me.chkWaitingTimeL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.chkWaitingTimeL, "Нажмите для начала отсчета времени ожидания")
        Me.chkWaitingTimeL.UseVisualStyleBackColor = False
        '
        'txtNameR
        '
        Me.txtNameR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNameR.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtNameR.Location = New System.Drawing.Point(447, 30)
        Me.txtNameR.Margin = New System.Windows.Forms.Padding(0)
        Me.txtNameR.Name = "txtNameR"
        Me.txtNameR.Size = New System.Drawing.Size(447, 34)
        Me.txtNameR.TabIndex = 3
        Me.txtNameR.Text = "Фамилия спортсмена"
        Me.txtNameR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtNameR, "Фамилия и другие данные спортсмена")
        '
        'tlpWarningsL
        '
        Me.tlpWarningsL.ColumnCount = 9
        Me.tlpWarningsL.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.0!))
        Me.tlpWarningsL.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.0!))
        Me.tlpWarningsL.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.0!))
        Me.tlpWarningsL.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.0!))
        Me.tlpWarningsL.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 2.0!))
        Me.tlpWarningsL.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.0!))
        Me.tlpWarningsL.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.0!))
        Me.tlpWarningsL.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.0!))
        Me.tlpWarningsL.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.0!))
        Me.tlpWarningsL.Controls.Add(Me.chkWarningL8, 8, 0)
        Me.tlpWarningsL.Controls.Add(Me.chkWarningL7, 7, 0)
        Me.tlpWarningsL.Controls.Add(Me.chkWarningL6, 6, 0)
        Me.tlpWarningsL.Controls.Add(Me.chkWarningL5, 5, 0)
        Me.tlpWarningsL.Controls.Add(Me.chkWarningL4, 3, 0)
        Me.tlpWarningsL.Controls.Add(Me.chkWarningL3, 2, 0)
        Me.tlpWarningsL.Controls.Add(Me.chkWarningL2, 1, 0)
        Me.tlpWarningsL.Controls.Add(Me.chkWarningL1, 0, 0)
        Me.tlpWarningsL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpWarningsL.Location = New System.Drawing.Point(0, 343)
        Me.tlpWarningsL.Margin = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.tlpWarningsL.Name = "tlpWarningsL"
        Me.tlpWarningsL.RowCount = 1
        Me.tlpWarningsL.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpWarningsL.Size = New System.Drawing.Size(445, 25)
        Me.tlpWarningsL.TabIndex = 8
        '
        'chkWarningL8
        '
        Me.chkWarningL8.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkWarningL8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkWarningL8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chkWarningL8.Location = New System.Drawing.Point(392, 0)
        Me.chkWarningL8.Margin = New System.Windows.Forms.Padding(0)
        Me.chkWarningL8.Name = "chkWarningL8"
        Me.chkWarningL8.Size = New System.Drawing.Size(53, 25)
        Me.chkWarningL8.TabIndex = 7
        Me.chkWarningL8.Text = "2 Хан."
        Me.chkWarningL8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.chkWarningL8, "2 Хансоку")
        Me.chkWarningL8.UseVisualStyleBackColor = True
        '
        'chkWarningL7
        '
        Me.chkWarningL7.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkWarningL7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkWarningL7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chkWarningL7.Location = New System.Drawing.Point(317, 0)
        Me.chkWarningL7.Margin = New System.Windows.Forms.Padding(0)
        Me.chkWarningL7.Name = "chkWarningL7"
        Me.chkWarningL7.Size = New System.Drawing.Size(75, 25)
        Me.chkWarningL7.TabIndex = 6
        Me.chkWarningL7.Text = "2 Хан. Чуй"
        Me.chkWarningL7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.chkWarningL7, "2 Хансоку Чуй")
        Me.chkWarningL7.UseVisualStyleBackColor = True
        '
        'chkWarningL6
        '
        Me.chkWarningL6.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkWarningL6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkWarningL6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chkWarningL6.Location = New System.Drawing.Point(269, 0)
        Me.chkWarningL6.Margin = New System.Windows.Forms.Padding(0)
        Me.chkWarningL6.Name = "chkWarningL6"
        Me.chkWarningL6.Size = New System.Drawing.Size(48, 25)
        Me.chkWarningL6.TabIndex = 5
        Me.chkWarningL6.Text = "2 Кей."
        Me.chkWarningL6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.chkWarningL6, "2 Кейкоку")
        Me.chkWarningL6.UseVisualStyleBackColor = True
        '
        'chkWarningL5
        '
        Me.chkWarningL5.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkWarningL5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkWarningL5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chkWarningL5.Location = New System.Drawing.Point(221, 0)
        Me.chkWarningL5.Margin = New System.Windows.Forms.Padding(0)
        Me.chkWarningL5.Name = "chkWarningL5"
        Me.chkWarningL5.Size = New System.Drawing.Size(48, 25)
        Me.chkWarningL5.TabIndex = 4
        Me.chkWarningL5.Text = "2 Чук."
        Me.chkWarningL5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.chkWarningL5, "2 Чукоку")
        Me.chkWarningL5.UseVisualStyleBackColor = True
        '
        'chkWarningL4
        '
        Me.chkWarningL4.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkWarningL4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkWarningL4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chkWarningL4.Location = New System.Drawing.Point(171, 0)
        Me.chkWarningL4.Margin = New System.Windows.Forms.Padding(0)
        Me.chkWarningL4.Name = "chkWarningL4"
        Me.chkWarningL4.Size = New System.Drawing.Size(48, 25)
        Me.chkWarningL4.TabIndex = 3
        Me.chkWarningL4.Text = "1 Хан."
        Me.chkWarningL4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.chkWarningL4, "1 Хансоку")
        Me.chkWarningL4.UseVisualStyleBackColor = True
        '
        'chkWarningL3
        '
        Me.chkWarningL3.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkWarningL3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkWarningL3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chkWarningL3.Location = New System.Drawing.Point(96, 0)
        Me.chkWarningL3.Margin = New System.Windows.Forms.Padding(0)
        Me.chkWarningL3.Name = "chkWarningL3"
        Me.chkWarningL3.Size = New System.Drawing.Size(75, 25)
        Me.chkWarningL3.TabIndex = 2
        Me.chkWarningL3.Text = "1 Хан. Чуй"
        Me.chkWarningL3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.chkWarningL3, "1 Хансоку Чуй")
        Me.chkWarningL3.UseVisualStyleBackColor = True
        '
        'chkWarningL2
        '
        Me.chkWarningL2.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkWarningL2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkWarningL2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chkWarningL2.Location = New System.Drawing.Point(48, 0)
        Me.chkWarningL2.Margin = New System.Windows.Forms.Padding(0)
        Me.chkWarningL2.Name = "chkWarningL2"
        Me.chkWarningL2.Size = New System.Drawing.Size(48, 25)
        Me.chkWarningL2.TabIndex = 1
        Me.chkWarningL2.Text = "1 Кей."
        Me.chkWarningL2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.chkWarningL2, "1 Кейкоку")
        Me.chkWarningL2.UseVisualStyleBackColor = True
        '
        'chkWarningL1
        '
        Me.chkWarningL1.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkWarningL1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkWarningL1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chkWarningL1.Location = New System.Drawing.Point(0, 0)
        Me.chkWarningL1.Margin = New System.Windows.Forms.Padding(0)
        Me.chkWarningL1.Name = "chkWarningL1"
        Me.chkWarningL1.Size = New System.Drawing.Size(48, 25)
        Me.chkWarningL1.TabIndex = 0
        Me.chkWarningL1.Tag = ""
        Me.chkWarningL1.Text = "1 Чук."
        Me.chkWarningL1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.chkWarningL1, "1 Чукоку")
        Me.chkWarningL1.UseVisualStyleBackColor = True
        '
        'lblHistoryR
        '
        Me.lblHistoryR.BackColor = System.Drawing.Color.Gray
        Me.lblHistoryR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblHistoryR.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblHistoryR.ForeColor = System.Drawing.Color.White
        Me.lblHistoryR.Location = New System.Drawing.Point(447, 60)
        Me.lblHistoryR.Margin = New System.Windows.Forms.Padding(0)
        Me.lblHistoryR.Name = "lblHistoryR"
        Me.lblHistoryR.Size = New System.Drawing.Size(447, 30)
        Me.lblHistoryR.TabIndex = 5
        Me.lblHistoryR.Text = "История очков"
        Me.lblHistoryR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lblHistoryR, "История очков")
        '
        'btnResetScore
        '
        Me.btnResetScore.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnResetScore.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnResetScore.Location = New System.Drawing.Point(8, 51)
        Me.btnResetScore.Name = "btnResetScore"
        Me.btnResetScore.Size = New System.Drawing.Size(72, 25)
        Me.btnResetScore.TabIndex = 1
        Me.btnResetScore.Text = "С&чет"
        Me.ToolTip1.SetToolTip(Me.btnResetScore, "Обнулить счет")
        Me.btnResetScore.UseVisualStyleBackColor = True
        '
        'pnlSign
        '
        Me.pnlSign.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlSign.Controls.Add(Me.rbMinus)
        Me.pnlSign.Controls.Add(Me.rbPlus)
        Me.pnlSign.Location = New System.Drawing.Point(552, 605)
        Me.pnlSign.Name = "pnlSign"
        Me.pnlSign.Size = New System.Drawing.Size(132, 44)
        Me.pnlSign.TabIndex = 3
        '
        'rbMinus
        '
        Me.rbMinus.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbMinus.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rbMinus.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.rbMinus.Location = New System.Drawing.Point(60, 0)
        Me.rbMinus.Name = "rbMinus"
        Me.rbMinus.Size = New System.Drawing.Size(60, 43)
        Me.rbMinus.TabIndex = 1
        Me.rbMinus.Tag = "-"
        Me.rbMinus.Text = "-"
        Me.rbMinus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbMinus, "Уменьшать количество очков")
        Me.rbMinus.UseVisualStyleBackColor = True
        '
        'rbPlus
        '
        Me.rbPlus.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbPlus.Checked = True
        Me.rbPlus.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rbPlus.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.rbPlus.Location = New System.Drawing.Point(0, 0)
        Me.rbPlus.Margin = New System.Windows.Forms.Padding(0)
        Me.rbPlus.Name = "rbPlus"
        Me.rbPlus.Size = New System.Drawing.Size(60, 43)
        Me.rbPlus.TabIndex = 0
        Me.rbPlus.TabStop = True
        Me.rbPlus.Tag = "+"
        Me.rbPlus.Text = "+"
        Me.rbPlus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbPlus, "Увеличивать количество очков")
        Me.rbPlus.UseVisualStyleBackColor = True
        '
        'btnStartStop
        '
        Me.btnStartStop.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStartStop.BackColor = System.Drawing.SystemColors.Control
        Me.btnStartStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnStartStop.Location = New System.Drawing.Point(357, 504)
        Me.btnStartStop.Name = "btnStartStop"
        Me.btnStartStop.Size = New System.Drawing.Size(179, 83)
        Me.btnStartStop.TabIndex = 0
        Me.btnStartStop.Text = CMD_START
        Me.ToolTip1.SetToolTip(Me.btnStartStop, START_TIME_RECKONING)
        Me.btnStartStop.UseVisualStyleBackColor = False
        '
        'tmrMain
        '
        Me.tmrMain.Interval = 1000
        '
        'tlpTop
        '
        Me.tlpTop.BackColor = System.Drawing.Color.Yellow
        Me.tlpTop.ColumnCount = 3
        Me.tlpTop.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 84.0!))
        Me.tlpTop.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpTop.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 84.0!))
        Me.tlpTop.Controls.Add(Me.chkTatamiL, 0, 1)
        Me.tlpTop.Controls.Add(Me.lblTypeTime, 1, 2)
        Me.tlpTop.Controls.Add(Me.tlpCategory, 1, 1)
        Me.tlpTop.Controls.Add(Me.txtCompletitionName, 1, 0)
        Me.tlpTop.Controls.Add(Me.nudNumberTatamiR, 2, 0)
        Me.tlpTop.Controls.Add(Me.nudNumberTatamiL, 0, 0)
        Me.tlpTop.Controls.Add(Me.chkTatamiR, 2, 1)
        Me.tlpTop.Controls.Add(Me.lblTime, 1, 3)
        Me.tlpTop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpTop.Location = New System.Drawing.Point(0, 0)
        Me.tlpTop.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpTop.Name = "tlpTop"
        Me.tlpTop.RowCount = 4
        Me.tlpTop.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlpTop.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.tlpTop.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.tlpTop.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 65.0!))
        Me.tlpTop.Size = New System.Drawing.Size(894, 122)
        Me.tlpTop.TabIndex = 0
        '
        'chkTatamiL
        '
        Me.chkTatamiL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkTatamiL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chkTatamiL.Location = New System.Drawing.Point(3, 33)
        Me.chkTatamiL.Name = "chkTatamiL"
        Me.chkTatamiL.Size = New System.Drawing.Size(78, 31)
        Me.chkTatamiL.TabIndex = 1
        Me.chkTatamiL.Text = "татами"
        Me.ToolTip1.SetToolTip(Me.chkTatamiL, "Показать / скрыть номер татами")
        Me.chkTatamiL.UseVisualStyleBackColor = True
        '
        'lblTypeTime
        '
        Me.lblTypeTime.BackColor = System.Drawing.Color.Yellow
        Me.lblTypeTime.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTypeTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblTypeTime.Location = New System.Drawing.Point(84, 67)
        Me.lblTypeTime.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTypeTime.Name = "lblTypeTime"
        Me.lblTypeTime.Size = New System.Drawing.Size(726, 19)
        Me.lblTypeTime.TabIndex = 6
        Me.lblTypeTime.Text = "Время"
        Me.lblTypeTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tlpCategory
        '
        Me.tlpCategory.ColumnCount = 1
        Me.tlpCategory.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpCategory.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpCategory.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpCategory.Controls.Add(Me.pnlCategory, 0, 0)
        Me.tlpCategory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpCategory.Location = New System.Drawing.Point(84, 30)
        Me.tlpCategory.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpCategory.Name = "tlpCategory"
        Me.tlpCategory.RowCount = 1
        Me.tlpCategory.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpCategory.Size = New System.Drawing.Size(726, 37)
        Me.tlpCategory.TabIndex = 5
        '
        'pnlCategory
        '
        Me.pnlCategory.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.pnlCategory.Controls.Add(Me.pnlWeight)
        Me.pnlCategory.Controls.Add(Me.pnlYears)
        Me.pnlCategory.Controls.Add(Me.pnlSex)
        Me.pnlCategory.Location = New System.Drawing.Point(5, 3)
        Me.pnlCategory.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlCategory.Name = "pnlCategory"
        Me.pnlCategory.Size = New System.Drawing.Size(715, 31)
        Me.pnlCategory.TabIndex = 0
        '
        'pnlWeight
        '
        Me.pnlWeight.Controls.Add(Me.tlpWeight)
        Me.pnlWeight.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlWeight.Location = New System.Drawing.Point(464, 0)
        Me.pnlWeight.Name = "pnlWeight"
        Me.pnlWeight.Size = New System.Drawing.Size(251, 31)
        Me.pnlWeight.TabIndex = 4
        '
        'tlpWeight
        '
        Me.tlpWeight.BackColor = System.Drawing.Color.Yellow
        Me.tlpWeight.ColumnCount = 3
        Me.tlpWeight.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 36.09756!))
        Me.tlpWeight.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.14634!))
        Me.tlpWeight.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 29.26829!))
        Me.tlpWeight.Controls.Add(Me.lblKg, 2, 0)
        Me.tlpWeight.Controls.Add(Me.nudWeight, 1, 0)
        Me.tlpWeight.Controls.Add(Me.pnlOverTo, 0, 0)
        Me.tlpWeight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpWeight.Location = New System.Drawing.Point(0, 0)
        Me.tlpWeight.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpWeight.Name = "tlpWeight"
        Me.tlpWeight.RowCount = 1
        Me.tlpWeight.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpWeight.Size = New System.Drawing.Size(251, 31)
        Me.tlpWeight.TabIndex = 1
        '
        'lblKg
        '
        Me.lblKg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblKg.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblKg.Location = New System.Drawing.Point(177, 0)
        Me.lblKg.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKg.Name = "lblKg"
        Me.lblKg.Size = New System.Drawing.Size(74, 31)
        Me.lblKg.TabIndex = 2
        Me.lblKg.Text = "кг"
        Me.lblKg.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'nudWeight
        '
        Me.nudWeight.DecimalPlaces = 1
        Me.nudWeight.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.nudWeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.nudWeight.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.nudWeight.Location = New System.Drawing.Point(91, 2)
        Me.nudWeight.Margin = New System.Windows.Forms.Padding(0)
        Me.nudWeight.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.nudWeight.Name = "nudWeight"
        Me.nudWeight.Size = New System.Drawing.Size(86, 29)
        Me.nudWeight.TabIndex = 1
        Me.nudWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudWeight.Value = New Decimal(New Integer() {42, 0, 0, 0})
        '
        'pnlOverTo
        '
        Me.pnlOverTo.Controls.Add(Me.rbWeightOver)
        Me.pnlOverTo.Controls.Add(Me.rbWeightTo)
        Me.pnlOverTo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlOverTo.Location = New System.Drawing.Point(0, 0)
        Me.pnlOverTo.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlOverTo.Name = "pnlOverTo"
        Me.pnlOverTo.Size = New System.Drawing.Size(91, 31)
        Me.pnlOverTo.TabIndex = 0
        '
        'rbWeightOver
        '
        Me.rbWeightOver.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbWeightOver.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbWeightOver.BackColor = System.Drawing.Color.Yellow
        Me.rbWeightOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.rbWeightOver.Location = New System.Drawing.Point(11, 2)
        Me.rbWeightOver.Margin = New System.Windows.Forms.Padding(0)
        Me.rbWeightOver.Name = "rbWeightOver"
        Me.rbWeightOver.Size = New System.Drawing.Size(40, 29)
        Me.rbWeightOver.TabIndex = 0
        Me.rbWeightOver.Text = "св."
        Me.rbWeightOver.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rbWeightOver.UseVisualStyleBackColor = False
        '
        'rbWeightTo
        '
        Me.rbWeightTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbWeightTo.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbWeightTo.BackColor = System.Drawing.Color.Yellow
        Me.rbWeightTo.Checked = True
        Me.rbWeightTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.rbWeightTo.Location = New System.Drawing.Point(50, 2)
        Me.rbWeightTo.Name = "rbWeightTo"
        Me.rbWeightTo.Size = New System.Drawing.Size(40, 29)
        Me.rbWeightTo.TabIndex = 0
        Me.rbWeightTo.TabStop = True
        Me.rbWeightTo.Text = "до"
        Me.rbWeightTo.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rbWeightTo.UseVisualStyleBackColor = False
        '
        'pnlYears
        '
        Me.pnlYears.Controls.Add(Me.tlpYears)
        Me.pnlYears.Location = New System.Drawing.Point(269, 4)
        Me.pnlYears.Name = "pnlYears"
        Me.pnlYears.Size = New System.Drawing.Size(176, 27)
        Me.pnlYears.TabIndex = 3
        '
        'tlpYears
        '
        Me.tlpYears.ColumnCount = 3
        Me.tlpYears.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.08772!))
        Me.tlpYears.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 29.82456!))
        Me.tlpYears.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.08772!))
        Me.tlpYears.Controls.Add(Me.nudYearsFrom, 0, 0)
        Me.tlpYears.Controls.Add(Me.nudYearsTo, 2, 0)
        Me.tlpYears.Controls.Add(Me.lblYears, 1, 0)
        Me.tlpYears.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpYears.Location = New System.Drawing.Point(0, 0)
        Me.tlpYears.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpYears.Name = "tlpYears"
        Me.tlpYears.RowCount = 1
        Me.tlpYears.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpYears.Size = New System.Drawing.Size(176, 27)
        Me.tlpYears.TabIndex = 0
        '
        'nudYearsFrom
        '
        Me.nudYearsFrom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.nudYearsFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.nudYearsFrom.Location = New System.Drawing.Point(0, 0)
        Me.nudYearsFrom.Margin = New System.Windows.Forms.Padding(0)
        Me.nudYearsFrom.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.nudYearsFrom.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudYearsFrom.Name = "nudYearsFrom"
        Me.nudYearsFrom.Size = New System.Drawing.Size(61, 29)
        Me.nudYearsFrom.TabIndex = 0
        Me.nudYearsFrom.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudYearsFrom.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'nudYearsTo
        '
        Me.nudYearsTo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.nudYearsTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.nudYearsTo.Location = New System.Drawing.Point(113, 0)
        Me.nudYearsTo.Margin = New System.Windows.Forms.Padding(0)
        Me.nudYearsTo.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.nudYearsTo.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudYearsTo.Name = "nudYearsTo"
        Me.nudYearsTo.Size = New System.Drawing.Size(63, 29)
        Me.nudYearsTo.TabIndex = 2
        Me.nudYearsTo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudYearsTo.Value = New Decimal(New Integer() {11, 0, 0, 0})
        '
        'lblYears
        '
        Me.lblYears.AutoSize = True
        Me.lblYears.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblYears.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblYears.Location = New System.Drawing.Point(64, 0)
        Me.lblYears.Name = "lblYears"
        Me.lblYears.Size = New System.Drawing.Size(46, 27)
        Me.lblYears.TabIndex = 1
        Me.lblYears.Text = YEARS
        Me.lblYears.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'pnlSex
        '
        Me.pnlSex.Controls.Add(Me.rbFemale)
        Me.pnlSex.Controls.Add(Me.rbMale)
        Me.pnlSex.Controls.Add(Me.chkVeterans)
        Me.pnlSex.Location = New System.Drawing.Point(0, 2)
        Me.pnlSex.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlSex.Name = "pnlSex"
        Me.pnlSex.Size = New System.Drawing.Size(266, 31)
        Me.pnlSex.TabIndex = 2
        '
        'rbFemale
        '
        Me.rbFemale.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbFemale.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbFemale.BackColor = System.Drawing.Color.Yellow
        Me.rbFemale.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.rbFemale.Location = New System.Drawing.Point(58, 0)
        Me.rbFemale.Margin = New System.Windows.Forms.Padding(0)
        Me.rbFemale.Name = "rbFemale"
        Me.rbFemale.Size = New System.Drawing.Size(54, 29)
        Me.rbFemale.TabIndex = 1
        Me.rbFemale.Text = "&Жен."
        Me.rbFemale.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbFemale, "Женщины, девочки")
        Me.rbFemale.UseVisualStyleBackColor = False
        '
        'rbMale
        '
        Me.rbMale.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbMale.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbMale.BackColor = System.Drawing.Color.Yellow
        Me.rbMale.Checked = True
        Me.rbMale.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.rbMale.Location = New System.Drawing.Point(0, 0)
        Me.rbMale.Margin = New System.Windows.Forms.Padding(0)
        Me.rbMale.Name = "rbMale"
        Me.rbMale.Size = New System.Drawing.Size(58, 29)
        Me.rbMale.TabIndex = 0
        Me.rbMale.TabStop = True
        Me.rbMale.Text = "&Муж."
        Me.rbMale.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbMale, "Мужчины, мальчики")
        Me.rbMale.UseVisualStyleBackColor = False
        '
        'chkVeterans
        '
        Me.chkVeterans.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chkVeterans.Location = New System.Drawing.Point(149, 5)
        Me.chkVeterans.Name = "chkVeterans"
        Me.chkVeterans.Size = New System.Drawing.Size(111, 24)
        Me.chkVeterans.TabIndex = 2
        Me.chkVeterans.Text = "В&етераны"
        Me.chkVeterans.UseVisualStyleBackColor = True
        '
        'txtCompletitionName
        '
        Me.txtCompletitionName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCompletitionName.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtCompletitionName.Location = New System.Drawing.Point(87, 3)
        Me.txtCompletitionName.Name = "txtCompletitionName"
        Me.txtCompletitionName.Size = New System.Drawing.Size(720, 29)
        Me.txtCompletitionName.TabIndex = 2
        Me.txtCompletitionName.Text = "Название соревнования"
        Me.txtCompletitionName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudNumberTatamiR
        '
        Me.nudNumberTatamiR.BackColor = System.Drawing.SystemColors.Window
        Me.nudNumberTatamiR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.nudNumberTatamiR.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.nudNumberTatamiR.Location = New System.Drawing.Point(813, 3)
        Me.nudNumberTatamiR.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nudNumberTatamiR.Name = "nudNumberTatamiR"
        Me.nudNumberTatamiR.Size = New System.Drawing.Size(78, 29)
        Me.nudNumberTatamiR.TabIndex = 3
        Me.nudNumberTatamiR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudNumberTatamiR, "Номер татами")
        Me.nudNumberTatamiR.Visible = False
        '
        'nudNumberTatamiL
        '
        Me.nudNumberTatamiL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.nudNumberTatamiL.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.nudNumberTatamiL.Location = New System.Drawing.Point(3, 3)
        Me.nudNumberTatamiL.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nudNumberTatamiL.Name = "nudNumberTatamiL"
        Me.nudNumberTatamiL.Size = New System.Drawing.Size(78, 29)
        Me.nudNumberTatamiL.TabIndex = 0
        Me.nudNumberTatamiL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudNumberTatamiL, "Номер татами")
        Me.nudNumberTatamiL.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.nudNumberTatamiL.Visible = False
        '
        'chkTatamiR
        '
        Me.chkTatamiR.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkTatamiR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkTatamiR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chkTatamiR.Location = New System.Drawing.Point(813, 33)
        Me.chkTatamiR.Name = "chkTatamiR"
        Me.chkTatamiR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkTatamiR.Size = New System.Drawing.Size(78, 31)
        Me.chkTatamiR.TabIndex = 4
        Me.chkTatamiR.Text = "татами"
        Me.chkTatamiR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.chkTatamiR, "Показать / скрыть номер татами")
        Me.chkTatamiR.UseVisualStyleBackColor = True
        '
        'lblTime
        '
        Me.lblTime.BackColor = System.Drawing.Color.Yellow
        Me.lblTime.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTime.Font = New System.Drawing.Font("Arial Narrow", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblTime.Location = New System.Drawing.Point(84, 86)
        Me.lblTime.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(726, 36)
        Me.lblTime.TabIndex = 7
        Me.lblTime.Text = "00:00"
        Me.lblTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudBasicTimeMin
        '
        Me.nudBasicTimeMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.nudBasicTimeMin.Location = New System.Drawing.Point(180, 25)
        Me.nudBasicTimeMin.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudBasicTimeMin.Name = "nudBasicTimeMin"
        Me.nudBasicTimeMin.Size = New System.Drawing.Size(45, 26)
        Me.nudBasicTimeMin.TabIndex = 1
        Me.nudBasicTimeMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudBasicTimeMin.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'nudOverTimeMin
        '
        Me.nudOverTimeMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.nudOverTimeMin.Location = New System.Drawing.Point(180, 55)
        Me.nudOverTimeMin.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudOverTimeMin.Name = "nudOverTimeMin"
        Me.nudOverTimeMin.Size = New System.Drawing.Size(45, 26)
        Me.nudOverTimeMin.TabIndex = 6
        Me.nudOverTimeMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudOverTimeMin.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'gbTime
        '
        Me.gbTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gbTime.Controls.Add(Me.nudWaitingTimeSec)
        Me.gbTime.Controls.Add(Me.lblWaitingTimeSec)
        Me.gbTime.Controls.Add(Me.nudOverTimeSec)
        Me.gbTime.Controls.Add(Me.lblOverTimeSec)
        Me.gbTime.Controls.Add(Me.nudBasicTimeSec)
        Me.gbTime.Controls.Add(Me.rbWaitingTime)
        Me.gbTime.Controls.Add(Me.rbOverTime)
        Me.gbTime.Controls.Add(Me.rbBasicTime)
        Me.gbTime.Controls.Add(Me.nudWaitingTimeMin)
        Me.gbTime.Controls.Add(Me.nudOverTimeMin)
        Me.gbTime.Controls.Add(Me.nudBasicTimeMin)
        Me.gbTime.Controls.Add(Me.rbToActionTime)
        Me.gbTime.Controls.Add(Me.lblBasicTimeSec)
        Me.gbTime.Controls.Add(Me.lblBasicTimeMin)
        Me.gbTime.Controls.Add(Me.lblWaitingTimeMin)
        Me.gbTime.Controls.Add(Me.lblOverTimeMin)
        Me.gbTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gbTime.Location = New System.Drawing.Point(12, 496)
        Me.gbTime.Name = "gbTime"
        Me.gbTime.Size = New System.Drawing.Size(329, 152)
        Me.gbTime.TabIndex = 10
        Me.gbTime.TabStop = False
        Me.gbTime.Text = "Время"
        '
        'nudWaitingTimeSec
        '
        Me.nudWaitingTimeSec.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.nudWaitingTimeSec.Location = New System.Drawing.Point(263, 85)
        Me.nudWaitingTimeSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudWaitingTimeSec.Name = "nudWaitingTimeSec"
        Me.nudWaitingTimeSec.Size = New System.Drawing.Size(45, 26)
        Me.nudWaitingTimeSec.TabIndex = 13
        Me.nudWaitingTimeSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblWaitingTimeSec
        '
        Me.lblWaitingTimeSec.AutoSize = True
        Me.lblWaitingTimeSec.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblWaitingTimeSec.Location = New System.Drawing.Point(306, 90)
        Me.lblWaitingTimeSec.Name = "lblWaitingTimeSec"
        Me.lblWaitingTimeSec.Size = New System.Drawing.Size(17, 20)
        Me.lblWaitingTimeSec.TabIndex = 14
        Me.lblWaitingTimeSec.Text = "с"
        Me.lblWaitingTimeSec.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nudOverTimeSec
        '
        Me.nudOverTimeSec.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.nudOverTimeSec.Location = New System.Drawing.Point(263, 55)
        Me.nudOverTimeSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudOverTimeSec.Name = "nudOverTimeSec"
        Me.nudOverTimeSec.Size = New System.Drawing.Size(45, 26)
        Me.nudOverTimeSec.TabIndex = 8
        Me.nudOverTimeSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblOverTimeSec
        '
        Me.lblOverTimeSec.AutoSize = True
        Me.lblOverTimeSec.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblOverTimeSec.Location = New System.Drawing.Point(306, 60)
        Me.lblOverTimeSec.Name = "lblOverTimeSec"
        Me.lblOverTimeSec.Size = New System.Drawing.Size(17, 20)
        Me.lblOverTimeSec.TabIndex = 9
        Me.lblOverTimeSec.Text = "с"
        Me.lblOverTimeSec.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nudBasicTimeSec
        '
        Me.nudBasicTimeSec.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.nudBasicTimeSec.Location = New System.Drawing.Point(263, 25)
        Me.nudBasicTimeSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudBasicTimeSec.Name = "nudBasicTimeSec"
        Me.nudBasicTimeSec.Size = New System.Drawing.Size(45, 26)
        Me.nudBasicTimeSec.TabIndex = 3
        Me.nudBasicTimeSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rbWaitingTime
        '
        Me.rbWaitingTime.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbWaitingTime.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rbWaitingTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.rbWaitingTime.Location = New System.Drawing.Point(10, 85)
        Me.rbWaitingTime.Name = "rbWaitingTime"
        Me.rbWaitingTime.Size = New System.Drawing.Size(161, 26)
        Me.rbWaitingTime.TabIndex = 10
        Me.rbWaitingTime.Text = "О&жидания"
        Me.rbWaitingTime.UseVisualStyleBackColor = True
        '
        'rbOverTime
        '
        Me.rbOverTime.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbOverTime.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rbOverTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.rbOverTime.Location = New System.Drawing.Point(11, 55)
        Me.rbOverTime.Name = "rbOverTime"
        Me.rbOverTime.Size = New System.Drawing.Size(160, 26)
        Me.rbOverTime.TabIndex = 5
        Me.rbOverTime.Text = "&Дополнительное"
        Me.rbOverTime.UseVisualStyleBackColor = True
        '
        'rbBasicTime
        '
        Me.rbBasicTime.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbBasicTime.Checked = True
        Me.rbBasicTime.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rbBasicTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.rbBasicTime.Location = New System.Drawing.Point(11, 25)
        Me.rbBasicTime.Name = "rbBasicTime"
        Me.rbBasicTime.Size = New System.Drawing.Size(160, 26)
        Me.rbBasicTime.TabIndex = 0
        Me.rbBasicTime.TabStop = True
        Me.rbBasicTime.Text = "О&сновное"
        Me.rbBasicTime.UseVisualStyleBackColor = True
        '
        'nudWaitingTimeMin
        '
        Me.nudWaitingTimeMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.nudWaitingTimeMin.Location = New System.Drawing.Point(180, 85)
        Me.nudWaitingTimeMin.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudWaitingTimeMin.Name = "nudWaitingTimeMin"
        Me.nudWaitingTimeMin.Size = New System.Drawing.Size(45, 26)
        Me.nudWaitingTimeMin.TabIndex = 11
        Me.nudWaitingTimeMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudWaitingTimeMin.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'rbToActionTime
        '
        Me.rbToActionTime.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbToActionTime.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rbToActionTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.rbToActionTime.Location = New System.Drawing.Point(11, 117)
        Me.rbToActionTime.Name = "rbToActionTime"
        Me.rbToActionTime.Size = New System.Drawing.Size(312, 26)
        Me.rbToActionTime.TabIndex = 15
        Me.rbToActionTime.Text = "До перво&го технического действия"
        Me.rbToActionTime.UseVisualStyleBackColor = True
        '
        'lblBasicTimeSec
        '
        Me.lblBasicTimeSec.AutoSize = True
        Me.lblBasicTimeSec.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblBasicTimeSec.Location = New System.Drawing.Point(306, 30)
        Me.lblBasicTimeSec.Name = "lblBasicTimeSec"
        Me.lblBasicTimeSec.Size = New System.Drawing.Size(18, 20)
        Me.lblBasicTimeSec.TabIndex = 4
        Me.lblBasicTimeSec.Text = "с"
        Me.lblBasicTimeSec.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBasicTimeMin
        '
        Me.lblBasicTimeMin.AutoSize = True
        Me.lblBasicTimeMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblBasicTimeMin.Location = New System.Drawing.Point(222, 30)
        Me.lblBasicTimeMin.Name = "lblBasicTimeMin"
        Me.lblBasicTimeMin.Size = New System.Drawing.Size(41, 20)
        Me.lblBasicTimeMin.TabIndex = 2
        Me.lblBasicTimeMin.Text = "мин"
        Me.lblBasicTimeMin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblWaitingTimeMin
        '
        Me.lblWaitingTimeMin.AutoSize = True
        Me.lblWaitingTimeMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblWaitingTimeMin.Location = New System.Drawing.Point(222, 90)
        Me.lblWaitingTimeMin.Name = "lblWaitingTimeMin"
        Me.lblWaitingTimeMin.Size = New System.Drawing.Size(38, 20)
        Me.lblWaitingTimeMin.TabIndex = 12
        Me.lblWaitingTimeMin.Text = "мин"
        Me.lblWaitingTimeMin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOverTimeMin
        '
        Me.lblOverTimeMin.AutoSize = True
        Me.lblOverTimeMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblOverTimeMin.Location = New System.Drawing.Point(222, 60)
        Me.lblOverTimeMin.Name = "lblOverTimeMin"
        Me.lblOverTimeMin.Size = New System.Drawing.Size(38, 20)
        Me.lblOverTimeMin.TabIndex = 7
        Me.lblOverTimeMin.Text = "мин"
        Me.lblOverTimeMin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnEnd
        '
        Me.btnEnd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnEnd.Location = New System.Drawing.Point(357, 605)
        Me.btnEnd.Name = "btnEnd"
        Me.btnEnd.Size = New System.Drawing.Size(179, 43)
        Me.btnEnd.TabIndex = 1
        Me.btnEnd.Text = "&Закончить"
        Me.ToolTip1.SetToolTip(Me.btnEnd, "Обнулить время и обнулить счет Alt+Space")
        Me.btnEnd.UseVisualStyleBackColor = True
        '
        'btnBackColorL
        '
        Me.btnBackColorL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBackColorL.Location = New System.Drawing.Point(694, 615)
        Me.btnBackColorL.Name = "btnBackColorL"
        Me.btnBackColorL.Size = New System.Drawing.Size(60, 33)
        Me.btnBackColorL.TabIndex = 4
        Me.btnBackColorL.Tag = "BackColorL"
        Me.ToolTip1.SetToolTip(Me.btnBackColorL, "Цвет фона слева")
        Me.btnBackColorL.UseVisualStyleBackColor = True
        '
        'btnForeColorL
        '
        Me.btnForeColorL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnForeColorL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnForeColorL.Location = New System.Drawing.Point(706, 619)
        Me.btnForeColorL.Name = "btnForeColorL"
        Me.btnForeColorL.Size = New System.Drawing.Size(35, 23)
        Me.btnForeColorL.TabIndex = 5
        Me.btnForeColorL.Tag = "ForeColorL"
        Me.btnForeColorL.Text = ZERO2
        Me.ToolTip1.SetToolTip(Me.btnForeColorL, "Цвет счета слева")
        Me.btnForeColorL.UseVisualStyleBackColor = True
        '
        'btnForeColorR
        '
        Me.btnForeColorR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnForeColorR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnForeColorR.Location = New System.Drawing.Point(765, 619)
        Me.btnForeColorR.Name = "btnForeColorR"
        Me.btnForeColorR.Size = New System.Drawing.Size(35, 23)
        Me.btnForeColorR.TabIndex = 7
        Me.btnForeColorR.Tag = "ForeColorR"
        Me.btnForeColorR.Text = ZERO2
        Me.ToolTip1.SetToolTip(Me.btnForeColorR, "Цвет счета справа")
        Me.btnForeColorR.UseVisualStyleBackColor = True
        '
        'btnBackColorR
        '
        Me.btnBackColorR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBackColorR.Location = New System.Drawing.Point(753, 615)
        Me.btnBackColorR.Name = "btnBackColorR"
        Me.btnBackColorR.Size = New System.Drawing.Size(60, 33)
        Me.btnBackColorR.TabIndex = 6
        Me.btnBackColorR.Tag = "BackColorR"
        Me.ToolTip1.SetToolTip(Me.btnBackColorR, "Цвет фона справа")
        Me.btnBackColorR.UseVisualStyleBackColor = True
        '
        'btnDefColors
        '
        Me.btnDefColors.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDefColors.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnDefColors.Location = New System.Drawing.Point(815, 581)
        Me.btnDefColors.Margin = New System.Windows.Forms.Padding(0)
        Me.btnDefColors.Name = "btnDefColors"
        Me.btnDefColors.Size = New System.Drawing.Size(66, 34)
        Me.btnDefColors.TabIndex = 8
        Me.btnDefColors.Tag = ""
        Me.btnDefColors.Text = "Ис&ходн."
        Me.ToolTip1.SetToolTip(Me.btnDefColors, "Исхдные цвета")
        Me.btnDefColors.UseVisualStyleBackColor = True
        '
        'btnScoreBoard
        '
        Me.btnScoreBoard.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnScoreBoard.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnScoreBoard.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnScoreBoard.Location = New System.Drawing.Point(552, 504)
        Me.btnScoreBoard.Name = "btnScoreBoard"
        Me.btnScoreBoard.Size = New System.Drawing.Size(120, 83)
        Me.btnScoreBoard.TabIndex = 2
        Me.btnScoreBoard.Text = "Электронное" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "табло"
        Me.ToolTip1.SetToolTip(Me.btnScoreBoard, "Показать / скрыть электронное табло")
        Me.btnScoreBoard.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnExit.Location = New System.Drawing.Point(815, 619)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(66, 29)
        Me.btnExit.TabIndex = 9
        Me.btnExit.Text = "В&ыход"
        Me.ToolTip1.SetToolTip(Me.btnExit, "Alt+F4")
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnResetTime
        '
        Me.btnResetTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnResetTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnResetTime.Location = New System.Drawing.Point(8, 22)
        Me.btnResetTime.Name = "btnResetTime"
        Me.btnResetTime.Size = New System.Drawing.Size(72, 25)
        Me.btnResetTime.TabIndex = 0
        Me.btnResetTime.Text = "В&ремя"
        Me.ToolTip1.SetToolTip(Me.btnResetTime, "Установить начальное значение времени")
        Me.btnResetTime.UseVisualStyleBackColor = True
        '
        'btnResetWarnings
        '
        Me.btnResetWarnings.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnResetWarnings.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnResetWarnings.Location = New System.Drawing.Point(86, 51)
        Me.btnResetWarnings.Name = "btnResetWarnings"
        Me.btnResetWarnings.Size = New System.Drawing.Size(91, 25)
        Me.btnResetWarnings.TabIndex = 3
        Me.btnResetWarnings.Text = "&Предупр."
        Me.ToolTip1.SetToolTip(Me.btnResetWarnings, "Очистить предупреждения")
        Me.btnResetWarnings.UseVisualStyleBackColor = True
        '
        'btnResetHistory
        '
        Me.btnResetHistory.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnResetHistory.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnResetHistory.Location = New System.Drawing.Point(86, 22)
        Me.btnResetHistory.Name = "btnResetHistory"
        Me.btnResetHistory.Size = New System.Drawing.Size(91, 25)
        Me.btnResetHistory.TabIndex = 2
        Me.btnResetHistory.Text = "Истори&я"
        Me.ToolTip1.SetToolTip(Me.btnResetHistory, "Очистить историю очков")
        Me.btnResetHistory.UseVisualStyleBackColor = True
        '
        'btnForeColorT
        '
        Me.btnForeColorT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnForeColorT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnForeColorT.Location = New System.Drawing.Point(717, 586)
        Me.btnForeColorT.Name = "btnForeColorT"
        Me.btnForeColorT.Size = New System.Drawing.Size(71, 23)
        Me.btnForeColorT.TabIndex = 16
        Me.btnForeColorT.Tag = "ForeColorT"
        Me.btnForeColorT.Text = "Верх"
        Me.ToolTip1.SetToolTip(Me.btnForeColorT, "Цвет текста верха электронного табло")
        Me.btnForeColorT.UseVisualStyleBackColor = True
        '
        'btnBackColorT
        '
        Me.btnBackColorT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBackColorT.Location = New System.Drawing.Point(694, 582)
        Me.btnBackColorT.Name = "btnBackColorT"
        Me.btnBackColorT.Size = New System.Drawing.Size(119, 33)
        Me.btnBackColorT.TabIndex = 15
        Me.btnBackColorT.Tag = "BackColorT"
        Me.ToolTip1.SetToolTip(Me.btnBackColorT, "Цвет фона верха электронного табло")
        Me.btnBackColorT.UseVisualStyleBackColor = True
        '
        'tmrWaitingL
        '
        Me.tmrWaitingL.Interval = 1000
        '
        'tmrWaitingR
        '
        Me.tmrWaitingR.Interval = 1000
        '
        'tlpMain
        '
        Me.tlpMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpMain.ColumnCount = 1
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpMain.Controls.Add(Me.tlpTop, 0, 0)
        Me.tlpMain.Controls.Add(Me.tlpScore, 0, 1)
        Me.tlpMain.Location = New System.Drawing.Point(-1, 0)
        Me.tlpMain.Name = "tlpMain"
        Me.tlpMain.RowCount = 2
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 75.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpMain.Size = New System.Drawing.Size(894, 490)
        Me.tlpMain.TabIndex = 11
        '
        'tmrBlink
        '
        Me.tmrBlink.Interval = 600
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblStatus})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 651)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StatusStrip1.Size = New System.Drawing.Size(892, 22)
        Me.StatusStrip1.TabIndex = 11
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'lblStatus
        '
        Me.lblStatus.ForeColor = System.Drawing.SystemColors.GrayText
        Me.lblStatus.IsLink = True
        Me.lblStatus.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lblStatus.LinkColor = System.Drawing.SystemColors.GrayText
        Me.lblStatus.Margin = New System.Windows.Forms.Padding(0)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatus.Size = New System.Drawing.Size(278, 22)
        Me.lblStatus.Text = "Версия файла 1.01.1234.56789     © 2013 Смирнов И.И."
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cdColor
        '
        '
        'ShortcutKeys
        '
        Me.ShortcutKeys.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuPlusMinus, Me.StartStopToolStripMenuItem})
        Me.ShortcutKeys.Location = New System.Drawing.Point(0, 0)
        Me.ShortcutKeys.Name = "ShortcutKeys"
        Me.ShortcutKeys.Size = New System.Drawing.Size(892, 24)
        Me.ShortcutKeys.TabIndex = 14
        Me.ShortcutKeys.Text = "MenuStrip1"
        Me.ShortcutKeys.Visible = False
        '
        'mnuPlusMinus
        '
        Me.mnuPlusMinus.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuL1, Me.mnuL2, Me.mnuL3, Me.mnuL4, Me.mnuL5, Me.mnuL6, Me.mnuL7, Me.mnuR1, Me.mnuR2, Me.mnuR3, Me.mnuR4, Me.mnuR5, Me.mnuR6, Me.mnuR7})
        Me.mnuPlusMinus.Name = "mnuPlusMinus"
        Me.mnuPlusMinus.Size = New System.Drawing.Size(65, 20)
        Me.mnuPlusMinus.Text = "PlusMinus"
        '
        'mnuL1
        '
        Me.mnuL1.Name = "mnuL1"
        Me.mnuL1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D1), System.Windows.Forms.Keys)
        Me.mnuL1.Size = New System.Drawing.Size(134, 22)
        Me.mnuL1.Text = "L1"
        '
        'mnuL2
        '
        Me.mnuL2.Name = "mnuL2"
        Me.mnuL2.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D2), System.Windows.Forms.Keys)
        Me.mnuL2.Size = New System.Drawing.Size(134, 22)
        Me.mnuL2.Text = "L2"
        '
        'mnuL3
        '
        Me.mnuL3.Name = "mnuL3"
        Me.mnuL3.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D3), System.Windows.Forms.Keys)
        Me.mnuL3.Size = New System.Drawing.Size(134, 22)
        Me.mnuL3.Text = "L3"
        '
        'mnuL4
        '
        Me.mnuL4.Name = "mnuL4"
        Me.mnuL4.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D4), System.Windows.Forms.Keys)
        Me.mnuL4.Size = New System.Drawing.Size(134, 22)
        Me.mnuL4.Text = "L4"
        '
        'mnuL5
        '
        Me.mnuL5.Name = "mnuL5"
        Me.mnuL5.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D5), System.Windows.Forms.Keys)
        Me.mnuL5.Size = New System.Drawing.Size(134, 22)
        Me.mnuL5.Text = "L5"
        '
        'mnuL6
        '
        Me.mnuL6.Name = "mnuL6"
        Me.mnuL6.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D6), System.Windows.Forms.Keys)
        Me.mnuL6.Size = New System.Drawing.Size(134, 22)
        Me.mnuL6.Text = "L6"
        '
        'mnuL7
        '
        Me.mnuL7.Name = "mnuL7"
        Me.mnuL7.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D7), System.Windows.Forms.Keys)
        Me.mnuL7.Size = New System.Drawing.Size(134, 22)
        Me.mnuL7.Text = "L7"
        '
        'mnuR1
        '
        Me.mnuR1.Name = "mnuR1"
        Me.mnuR1.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D1), System.Windows.Forms.Keys)
        Me.mnuR1.Size = New System.Drawing.Size(134, 22)
        Me.mnuR1.Text = "R1"
        '
        'mnuR2
        '
        Me.mnuR2.Name = "mnuR2"
        Me.mnuR2.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D2), System.Windows.Forms.Keys)
        Me.mnuR2.Size = New System.Drawing.Size(134, 22)
        Me.mnuR2.Text = "R2"
        '
        'mnuR3
        '
        Me.mnuR3.Name = "mnuR3"
        Me.mnuR3.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D3), System.Windows.Forms.Keys)
        Me.mnuR3.Size = New System.Drawing.Size(134, 22)
        Me.mnuR3.Text = "R3"
        '
        'mnuR4
        '
        Me.mnuR4.Name = "mnuR4"
        Me.mnuR4.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D4), System.Windows.Forms.Keys)
        Me.mnuR4.Size = New System.Drawing.Size(134, 22)
        Me.mnuR4.Text = "R4"
        '
        'mnuR5
        '
        Me.mnuR5.Name = "mnuR5"
        Me.mnuR5.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D5), System.Windows.Forms.Keys)
        Me.mnuR5.Size = New System.Drawing.Size(134, 22)
        Me.mnuR5.Text = "R5"
        '
        'mnuR6
        '
        Me.mnuR6.Name = "mnuR6"
        Me.mnuR6.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D6), System.Windows.Forms.Keys)
        Me.mnuR6.Size = New System.Drawing.Size(134, 22)
        Me.mnuR6.Text = "R6"
        '
        'mnuR7
        '
        Me.mnuR7.Name = "mnuR7"
        Me.mnuR7.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D7), System.Windows.Forms.Keys)
        Me.mnuR7.Size = New System.Drawing.Size(134, 22)
        Me.mnuR7.Text = "R7"
        '
        'StartStopToolStripMenuItem
        '
        Me.StartStopToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuStartStop, Me.mnuEnd})
        Me.StartStopToolStripMenuItem.Name = "StartStopToolStripMenuItem"
        Me.StartStopToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.StartStopToolStripMenuItem.Text = "StartStop"
        '
        'mnuStartStop
        '
        Me.mnuStartStop.Name = "mnuStartStop"
        Me.mnuStartStop.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Space), System.Windows.Forms.Keys)
        Me.mnuStartStop.Size = New System.Drawing.Size(202, 22)
        Me.mnuStartStop.Text = "Start / Stop"
        '
        'mnuEnd
        '
        Me.mnuEnd.Name = "mnuEnd"
        Me.mnuEnd.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Space), System.Windows.Forms.Keys)
        Me.mnuEnd.Size = New System.Drawing.Size(202, 22)
        Me.mnuEnd.Text = "End"
        '
        'gbReset
        '
        Me.gbReset.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbReset.Controls.Add(Me.btnResetTime)
        Me.gbReset.Controls.Add(Me.btnResetScore)
        Me.gbReset.Controls.Add(Me.btnResetWarnings)
        Me.gbReset.Controls.Add(Me.btnResetHistory)
        Me.gbReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gbReset.Location = New System.Drawing.Point(694, 496)
        Me.gbReset.Name = "gbReset"
        Me.gbReset.Size = New System.Drawing.Size(186, 83)
        Me.gbReset.TabIndex = 3
        Me.gbReset.TabStop = False
        Me.gbReset.Text = "Сброс"
        '
        'ilIcon48
        '
        Me.ilIcon48.ImageStream = CType(resources.GetObject("ilIcon48.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ilIcon48.TransparentColor = System.Drawing.Color.Transparent
        Me.ilIcon48.Images.SetKeyName(0, "IxvoVo_48.ico")
        '
        'frmMain
        '
        Me.AcceptButton = Me.btnStartStop
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 673)
        Me.Controls.Add(Me.btnForeColorT)
        Me.Controls.Add(Me.btnBackColorT)
        Me.Controls.Add(Me.gbReset)
        Me.Controls.Add(Me.btnDefColors)
        Me.Controls.Add(Me.btnForeColorR)
        Me.Controls.Add(Me.btnBackColorR)
        Me.Controls.Add(Me.btnForeColorL)
        Me.Controls.Add(Me.btnBackColorL)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ShortcutKeys)
        Me.Controls.Add(Me.btnScoreBoard)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.tlpMain)
        Me.Controls.Add(Me.btnEnd)
        Me.Controls.Add(Me.gbTime)
        Me.Controls.Add(Me.btnStartStop)
        Me.Controls.Add(Me.pnlSign)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.ShortcutKeys
        Me.MinimumSize = New System.Drawing.Size(900, 700)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "СмирновСчет"
        Me.tlpScore.ResumeLayout(False)
        Me.tlpScore.PerformLayout()
        Me.tlpWarningsR.ResumeLayout(False)
        Me.tlpPlusMinusL.ResumeLayout(False)
        Me.tlpPlusMinusL.PerformLayout()
        Me.tlpPlusMinusR.ResumeLayout(False)
        Me.tlpPlusMinusR.PerformLayout()
        Me.tlpWarningsL.ResumeLayout(False)
        Me.pnlSign.ResumeLayout(False)
        Me.tlpTop.ResumeLayout(False)
        Me.tlpTop.PerformLayout()
        Me.tlpCategory.ResumeLayout(False)
        Me.pnlCategory.ResumeLayout(False)
        Me.pnlWeight.ResumeLayout(False)
        Me.tlpWeight.ResumeLayout(False)
        CType(Me.nudWeight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOverTo.ResumeLayout(False)
        Me.pnlYears.ResumeLayout(False)
        Me.tlpYears.ResumeLayout(False)
        Me.tlpYears.PerformLayout()
        CType(Me.nudYearsFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudYearsTo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSex.ResumeLayout(False)
        CType(Me.nudNumberTatamiR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudNumberTatamiL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudBasicTimeMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudOverTimeMin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbTime.ResumeLayout(False)
        Me.gbTime.PerformLayout()
        CType(Me.nudWaitingTimeSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudOverTimeSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudBasicTimeSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudWaitingTimeMin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpMain.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ShortcutKeys.ResumeLayout(False)
        Me.ShortcutKeys.PerformLayout()
        Me.gbReset.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
