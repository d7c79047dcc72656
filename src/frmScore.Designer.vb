<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmScore
    Inherits System.Windows.Forms.Form

    'Форма переопределяет метод Dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmScore))
        Me.tlpScore = New System.Windows.Forms.TableLayoutPanel
        Me.lblHistoryL = New System.Windows.Forms.Label
        Me.lblWaitingTimeL = New System.Windows.Forms.Label
        Me.lblScoreR = New System.Windows.Forms.Label
        Me.lblScoreL = New System.Windows.Forms.Label
        Me.lblNameR = New System.Windows.Forms.Label
        Me.lblNameL = New System.Windows.Forms.Label
        Me.lblWaitingTimeR = New System.Windows.Forms.Label
        Me.lblHistoryR = New System.Windows.Forms.Label
        Me.tlpTime = New System.Windows.Forms.TableLayoutPanel
        Me.lblTime = New System.Windows.Forms.Label
        Me.lblTypeTime = New System.Windows.Forms.Label
        Me.lblCategory = New System.Windows.Forms.Label
        Me.lblCompletitionName = New System.Windows.Forms.Label
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.tlpMain = New System.Windows.Forms.TableLayoutPanel
        Me.tlpWarnings = New System.Windows.Forms.TableLayoutPanel
        Me.tlpWarningsR = New System.Windows.Forms.TableLayoutPanel
        Me.lblWarningR8 = New System.Windows.Forms.Label
        Me.lblWarningR7 = New System.Windows.Forms.Label
        Me.lblWarningR6 = New System.Windows.Forms.Label
        Me.lblWarningR5 = New System.Windows.Forms.Label
        Me.lblWarningR4 = New System.Windows.Forms.Label
        Me.lblWarningR3 = New System.Windows.Forms.Label
        Me.lblWarningR2 = New System.Windows.Forms.Label
        Me.lblWarningR1 = New System.Windows.Forms.Label
        Me.tlpWarningsL = New System.Windows.Forms.TableLayoutPanel
        Me.lblWarningL6 = New System.Windows.Forms.Label
        Me.lblWarningL5 = New System.Windows.Forms.Label
        Me.lblWarningL8 = New System.Windows.Forms.Label
        Me.lblWarningL7 = New System.Windows.Forms.Label
        Me.lblWarningL2 = New System.Windows.Forms.Label
        Me.lblWarningL1 = New System.Windows.Forms.Label
        Me.lblWarningL4 = New System.Windows.Forms.Label
        Me.lblWarningL3 = New System.Windows.Forms.Label
        Me.tlpTop = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.lblNumberTatamiL = New System.Windows.Forms.Label
        Me.lblTatamiL = New System.Windows.Forms.Label
        Me.tlpTatamiR = New System.Windows.Forms.TableLayoutPanel
        Me.lblNumberTatamiR = New System.Windows.Forms.Label
        Me.lblTatamiR = New System.Windows.Forms.Label
        Me.tlpScore.SuspendLayout()
        Me.tlpTime.SuspendLayout()
        Me.tlpMain.SuspendLayout()
        Me.tlpWarnings.SuspendLayout()
        Me.tlpWarningsR.SuspendLayout()
        Me.tlpWarningsL.SuspendLayout()
        Me.tlpTop.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.tlpTatamiR.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlpScore
        '
        Me.tlpScore.BackColor = System.Drawing.SystemColors.Control
        Me.tlpScore.ColumnCount = 2
        Me.tlpScore.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpScore.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpScore.Controls.Add(Me.lblNameR, 0, 1)
        Me.tlpScore.Controls.Add(Me.lblNameL, 1, 1)
        Me.tlpScore.Controls.Add(Me.lblHistoryL, 1, 2)
        Me.tlpScore.Controls.Add(Me.lblWaitingTimeL, 1, 0)
        Me.tlpScore.Controls.Add(Me.lblScoreR, 0, 3)
        Me.tlpScore.Controls.Add(Me.lblScoreL, 1, 3)
        Me.tlpScore.Controls.Add(Me.lblWaitingTimeR, 0, 0)
        Me.tlpScore.Controls.Add(Me.lblHistoryR, 0, 2)
        Me.tlpScore.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpScore.Location = New System.Drawing.Point(0, 118)
        Me.tlpScore.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpScore.Name = "tlpScore"
        Me.tlpScore.RowCount = 4
        Me.tlpScore.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tlpScore.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tlpScore.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tlpScore.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.tlpScore.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpScore.Size = New System.Drawing.Size(792, 321)
        Me.tlpScore.TabIndex = 0
        '
        'lblHistoryL
        '
        Me.lblHistoryL.BackColor = System.Drawing.Color.Silver
        Me.lblHistoryL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblHistoryL.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblHistoryL.ForeColor = System.Drawing.Color.Red
        Me.lblHistoryL.Location = New System.Drawing.Point(396, 64)
        Me.lblHistoryL.Margin = New System.Windows.Forms.Padding(0)
        Me.lblHistoryL.Name = "lblHistoryL"
        Me.lblHistoryL.Size = New System.Drawing.Size(396, 32)
        Me.lblHistoryL.TabIndex = 7
        Me.lblHistoryL.Text = "История очков"
        Me.lblHistoryL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWaitingTimeL
        '
        Me.lblWaitingTimeL.BackColor = System.Drawing.Color.Silver
        Me.lblWaitingTimeL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWaitingTimeL.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblWaitingTimeL.ForeColor = System.Drawing.Color.Red
        Me.lblWaitingTimeL.Location = New System.Drawing.Point(396, 0)
        Me.lblWaitingTimeL.Margin = New System.Windows.Forms.Padding(0)
        Me.lblWaitingTimeL.Name = "lblWaitingTimeL"
        Me.lblWaitingTimeL.Size = New System.Drawing.Size(396, 32)
        Me.lblWaitingTimeL.TabIndex = 5
        Me.lblWaitingTimeL.Text = "00 : 00"
        Me.lblWaitingTimeL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblScoreR
        '
        Me.lblScoreR.BackColor = System.Drawing.Color.Gray
        Me.lblScoreR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScoreR.Font = New System.Drawing.Font("Arial Narrow", 159.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblScoreR.ForeColor = System.Drawing.Color.White
        Me.lblScoreR.Location = New System.Drawing.Point(0, 96)
        Me.lblScoreR.Margin = New System.Windows.Forms.Padding(0)
        Me.lblScoreR.Name = "lblScoreR"
        Me.lblScoreR.Size = New System.Drawing.Size(396, 225)
        Me.lblScoreR.TabIndex = 0
        Me.lblScoreR.Text = "99"
        Me.lblScoreR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblScoreL
        '
        Me.lblScoreL.BackColor = System.Drawing.Color.Silver
        Me.lblScoreL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScoreL.Font = New System.Drawing.Font("Arial Narrow", 159.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblScoreL.ForeColor = System.Drawing.Color.Red
        Me.lblScoreL.Location = New System.Drawing.Point(396, 96)
        Me.lblScoreL.Margin = New System.Windows.Forms.Padding(0)
        Me.lblScoreL.Name = "lblScoreL"
        Me.lblScoreL.Size = New System.Drawing.Size(396, 225)
        Me.lblScoreL.TabIndex = 1
        Me.lblScoreL.Text = "99"
        Me.lblScoreL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNameR
        '
        Me.lblNameR.BackColor = System.Drawing.Color.Gray
        Me.lblNameR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNameR.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblNameR.ForeColor = System.Drawing.Color.White
        Me.lblNameR.Location = New System.Drawing.Point(0, 32)
        Me.lblNameR.Margin = New System.Windows.Forms.Padding(0)
        Me.lblNameR.Name = "lblNameR"
        Me.lblNameR.Size = New System.Drawing.Size(396, 32)
        Me.lblNameR.TabIndex = 2
        Me.lblNameR.Text = "Фамилия Имя"
        Me.lblNameR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNameL
        '
        Me.lblNameL.BackColor = System.Drawing.Color.Silver
        Me.lblNameL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNameL.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblNameL.ForeColor = System.Drawing.Color.Red
        Me.lblNameL.Location = New System.Drawing.Point(396, 32)
        Me.lblNameL.Margin = New System.Windows.Forms.Padding(0)
        Me.lblNameL.Name = "lblNameL"
        Me.lblNameL.Size = New System.Drawing.Size(396, 32)
        Me.lblNameL.TabIndex = 3
        Me.lblNameL.Text = "Фамилия Имя"
        Me.lblNameL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWaitingTimeR
        '
        Me.lblWaitingTimeR.BackColor = System.Drawing.Color.Gray
        Me.lblWaitingTimeR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWaitingTimeR.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblWaitingTimeR.ForeColor = System.Drawing.Color.White
        Me.lblWaitingTimeR.Location = New System.Drawing.Point(0, 0)
        Me.lblWaitingTimeR.Margin = New System.Windows.Forms.Padding(0)
        Me.lblWaitingTimeR.Name = "lblWaitingTimeR"
        Me.lblWaitingTimeR.Size = New System.Drawing.Size(396, 32)
        Me.lblWaitingTimeR.TabIndex = 4
        Me.lblWaitingTimeR.Text = "00 : 00"
        Me.lblWaitingTimeR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHistoryR
        '
        Me.lblHistoryR.BackColor = System.Drawing.Color.Gray
        Me.lblHistoryR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblHistoryR.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblHistoryR.ForeColor = System.Drawing.Color.White
        Me.lblHistoryR.Location = New System.Drawing.Point(0, 64)
        Me.lblHistoryR.Margin = New System.Windows.Forms.Padding(0)
        Me.lblHistoryR.Name = "lblHistoryR"
        Me.lblHistoryR.Size = New System.Drawing.Size(396, 32)
        Me.lblHistoryR.TabIndex = 6
        Me.lblHistoryR.Text = "История очков"
        Me.lblHistoryR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tlpTime
        '
        Me.tlpTime.BackColor = System.Drawing.Color.Yellow
        Me.tlpTime.ColumnCount = 1
        Me.tlpTime.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpTime.Controls.Add(Me.lblTime, 0, 3)
        Me.tlpTime.Controls.Add(Me.lblTypeTime, 0, 2)
        Me.tlpTime.Controls.Add(Me.lblCategory, 0, 1)
        Me.tlpTime.Controls.Add(Me.lblCompletitionName, 0, 0)
        Me.tlpTime.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpTime.Location = New System.Drawing.Point(80, 1)
        Me.tlpTime.Margin = New System.Windows.Forms.Padding(1)
        Me.tlpTime.Name = "tlpTime"
        Me.tlpTime.RowCount = 4
        Me.tlpTime.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 21.67881!))
        Me.tlpTime.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 21.67881!))
        Me.tlpTime.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 19.07735!))
        Me.tlpTime.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 37.56503!))
        Me.tlpTime.Size = New System.Drawing.Size(631, 116)
        Me.tlpTime.TabIndex = 1
        '
        'lblTime
        '
        Me.lblTime.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTime.AutoSize = True
        Me.lblTime.Font = New System.Drawing.Font("Arial Narrow", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblTime.Location = New System.Drawing.Point(3, 75)
        Me.lblTime.Margin = New System.Windows.Forms.Padding(3)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(625, 38)
        Me.lblTime.TabIndex = 1
        Me.lblTime.Text = "00 : 00"
        Me.lblTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTypeTime
        '
        Me.lblTypeTime.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTypeTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblTypeTime.Location = New System.Drawing.Point(1, 51)
        Me.lblTypeTime.Margin = New System.Windows.Forms.Padding(1)
        Me.lblTypeTime.Name = "lblTypeTime"
        Me.lblTypeTime.Size = New System.Drawing.Size(629, 20)
        Me.lblTypeTime.TabIndex = 2
        Me.lblTypeTime.Text = "Время"
        Me.lblTypeTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCategory
        '
        Me.lblCategory.AutoSize = True
        Me.lblCategory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCategory.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblCategory.Location = New System.Drawing.Point(1, 26)
        Me.lblCategory.Margin = New System.Windows.Forms.Padding(1)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Size = New System.Drawing.Size(629, 23)
        Me.lblCategory.TabIndex = 3
        Me.lblCategory.Text = "Категория"
        Me.lblCategory.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCompletitionName
        '
        Me.lblCompletitionName.AutoSize = True
        Me.lblCompletitionName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCompletitionName.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblCompletitionName.Location = New System.Drawing.Point(1, 1)
        Me.lblCompletitionName.Margin = New System.Windows.Forms.Padding(1)
        Me.lblCompletitionName.Name = "lblCompletitionName"
        Me.lblCompletitionName.Size = New System.Drawing.Size(629, 23)
        Me.lblCompletitionName.TabIndex = 4
        Me.lblCompletitionName.Text = "Название соревнований"
        Me.lblCompletitionName.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'tlpMain
        '
        Me.tlpMain.ColumnCount = 1
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpMain.Controls.Add(Me.tlpScore, 0, 1)
        Me.tlpMain.Controls.Add(Me.tlpWarnings, 0, 2)
        Me.tlpMain.Controls.Add(Me.tlpTop, 0, 0)
        Me.tlpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpMain.Location = New System.Drawing.Point(0, 0)
        Me.tlpMain.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpMain.Name = "tlpMain"
        Me.tlpMain.RowCount = 3
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 68.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.0!))
        Me.tlpMain.Size = New System.Drawing.Size(792, 473)
        Me.tlpMain.TabIndex = 2
        '
        'tlpWarnings
        '
        Me.tlpWarnings.ColumnCount = 2
        Me.tlpWarnings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpWarnings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpWarnings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpWarnings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpWarnings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpWarnings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpWarnings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpWarnings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpWarnings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpWarnings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpWarnings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpWarnings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpWarnings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpWarnings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpWarnings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpWarnings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpWarnings.Controls.Add(Me.tlpWarningsR, 0, 0)
        Me.tlpWarnings.Controls.Add(Me.tlpWarningsL, 1, 0)
        Me.tlpWarnings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpWarnings.Location = New System.Drawing.Point(0, 439)
        Me.tlpWarnings.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpWarnings.Name = "tlpWarnings"
        Me.tlpWarnings.RowCount = 1
        Me.tlpWarnings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpWarnings.Size = New System.Drawing.Size(792, 34)
        Me.tlpWarnings.TabIndex = 2
        '
        'tlpWarningsR
        '
        Me.tlpWarningsR.BackColor = System.Drawing.Color.Gray
        Me.tlpWarningsR.ColumnCount = 8
        Me.tlpWarningsR.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpWarningsR.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpWarningsR.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpWarningsR.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpWarningsR.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpWarningsR.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpWarningsR.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpWarningsR.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpWarningsR.Controls.Add(Me.lblWarningR8, 7, 0)
        Me.tlpWarningsR.Controls.Add(Me.lblWarningR7, 6, 0)
        Me.tlpWarningsR.Controls.Add(Me.lblWarningR6, 5, 0)
        Me.tlpWarningsR.Controls.Add(Me.lblWarningR5, 4, 0)
        Me.tlpWarningsR.Controls.Add(Me.lblWarningR4, 3, 0)
        Me.tlpWarningsR.Controls.Add(Me.lblWarningR3, 2, 0)
        Me.tlpWarningsR.Controls.Add(Me.lblWarningR2, 1, 0)
        Me.tlpWarningsR.Controls.Add(Me.lblWarningR1, 0, 0)
        Me.tlpWarningsR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpWarningsR.Location = New System.Drawing.Point(0, 0)
        Me.tlpWarningsR.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpWarningsR.Name = "tlpWarningsR"
        Me.tlpWarningsR.RowCount = 1
        Me.tlpWarningsR.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpWarningsR.Size = New System.Drawing.Size(396, 34)
        Me.tlpWarningsR.TabIndex = 0
        '
        'lblWarningR8
        '
        Me.lblWarningR8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWarningR8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblWarningR8.ForeColor = System.Drawing.Color.White
        Me.lblWarningR8.Location = New System.Drawing.Point(346, 0)
        Me.lblWarningR8.Name = "lblWarningR8"
        Me.lblWarningR8.Size = New System.Drawing.Size(47, 34)
        Me.lblWarningR8.TabIndex = 7
        Me.lblWarningR8.Text = "Заме-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "чание"
        Me.lblWarningR8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblWarningR7
        '
        Me.lblWarningR7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWarningR7.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblWarningR7.ForeColor = System.Drawing.Color.White
        Me.lblWarningR7.Location = New System.Drawing.Point(297, 0)
        Me.lblWarningR7.Name = "lblWarningR7"
        Me.lblWarningR7.Size = New System.Drawing.Size(43, 34)
        Me.lblWarningR7.TabIndex = 6
        Me.lblWarningR7.Text = "Заме-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "чание"
        Me.lblWarningR7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblWarningR6
        '
        Me.lblWarningR6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWarningR6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblWarningR6.ForeColor = System.Drawing.Color.White
        Me.lblWarningR6.Location = New System.Drawing.Point(248, 0)
        Me.lblWarningR6.Name = "lblWarningR6"
        Me.lblWarningR6.Size = New System.Drawing.Size(43, 34)
        Me.lblWarningR6.TabIndex = 5
        Me.lblWarningR6.Text = "Заме-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "чание"
        Me.lblWarningR6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblWarningR5
        '
        Me.lblWarningR5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWarningR5.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblWarningR5.ForeColor = System.Drawing.Color.White
        Me.lblWarningR5.Location = New System.Drawing.Point(199, 0)
        Me.lblWarningR5.Name = "lblWarningR5"
        Me.lblWarningR5.Size = New System.Drawing.Size(43, 34)
        Me.lblWarningR5.TabIndex = 4
        Me.lblWarningR5.Text = "Заме-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "чание"
        Me.lblWarningR5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblWarningR4
        '
        Me.lblWarningR4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWarningR4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblWarningR4.ForeColor = System.Drawing.Color.White
        Me.lblWarningR4.Location = New System.Drawing.Point(150, 0)
        Me.lblWarningR4.Name = "lblWarningR4"
        Me.lblWarningR4.Size = New System.Drawing.Size(43, 34)
        Me.lblWarningR4.TabIndex = 3
        Me.lblWarningR4.Text = "Заме-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "чание"
        Me.lblWarningR4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblWarningR3
        '
        Me.lblWarningR3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWarningR3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblWarningR3.ForeColor = System.Drawing.Color.White
        Me.lblWarningR3.Location = New System.Drawing.Point(101, 0)
        Me.lblWarningR3.Name = "lblWarningR3"
        Me.lblWarningR3.Size = New System.Drawing.Size(43, 34)
        Me.lblWarningR3.TabIndex = 2
        Me.lblWarningR3.Text = "Заме-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "чание"
        Me.lblWarningR3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblWarningR2
        '
        Me.lblWarningR2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWarningR2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblWarningR2.ForeColor = System.Drawing.Color.White
        Me.lblWarningR2.Location = New System.Drawing.Point(52, 0)
        Me.lblWarningR2.Name = "lblWarningR2"
        Me.lblWarningR2.Size = New System.Drawing.Size(43, 34)
        Me.lblWarningR2.TabIndex = 1
        Me.lblWarningR2.Text = "Заме-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "чание"
        Me.lblWarningR2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblWarningR1
        '
        Me.lblWarningR1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWarningR1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblWarningR1.ForeColor = System.Drawing.Color.White
        Me.lblWarningR1.Location = New System.Drawing.Point(3, 0)
        Me.lblWarningR1.Name = "lblWarningR1"
        Me.lblWarningR1.Size = New System.Drawing.Size(43, 34)
        Me.lblWarningR1.TabIndex = 0
        Me.lblWarningR1.Text = "Заме-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "чание"
        Me.lblWarningR1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'tlpWarningsL
        '
        Me.tlpWarningsL.BackColor = System.Drawing.Color.Silver
        Me.tlpWarningsL.ColumnCount = 8
        Me.tlpWarningsL.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpWarningsL.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpWarningsL.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpWarningsL.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpWarningsL.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpWarningsL.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpWarningsL.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpWarningsL.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpWarningsL.Controls.Add(Me.lblWarningL6, 5, 0)
        Me.tlpWarningsL.Controls.Add(Me.lblWarningL5, 4, 0)
        Me.tlpWarningsL.Controls.Add(Me.lblWarningL8, 7, 0)
        Me.tlpWarningsL.Controls.Add(Me.lblWarningL7, 6, 0)
        Me.tlpWarningsL.Controls.Add(Me.lblWarningL2, 1, 0)
        Me.tlpWarningsL.Controls.Add(Me.lblWarningL1, 0, 0)
        Me.tlpWarningsL.Controls.Add(Me.lblWarningL4, 3, 0)
        Me.tlpWarningsL.Controls.Add(Me.lblWarningL3, 2, 0)
        Me.tlpWarningsL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpWarningsL.Location = New System.Drawing.Point(396, 0)
        Me.tlpWarningsL.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpWarningsL.Name = "tlpWarningsL"
        Me.tlpWarningsL.RowCount = 1
        Me.tlpWarningsL.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpWarningsL.Size = New System.Drawing.Size(396, 34)
        Me.tlpWarningsL.TabIndex = 1
        '
        'lblWarningL6
        '
        Me.lblWarningL6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWarningL6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblWarningL6.ForeColor = System.Drawing.Color.Red
        Me.lblWarningL6.Location = New System.Drawing.Point(248, 0)
        Me.lblWarningL6.Name = "lblWarningL6"
        Me.lblWarningL6.Size = New System.Drawing.Size(43, 34)
        Me.lblWarningL6.TabIndex = 8
        Me.lblWarningL6.Text = "Заме-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "чание"
        Me.lblWarningL6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblWarningL5
        '
        Me.lblWarningL5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWarningL5.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblWarningL5.ForeColor = System.Drawing.Color.Red
        Me.lblWarningL5.Location = New System.Drawing.Point(199, 0)
        Me.lblWarningL5.Name = "lblWarningL5"
        Me.lblWarningL5.Size = New System.Drawing.Size(43, 34)
        Me.lblWarningL5.TabIndex = 7
        Me.lblWarningL5.Text = "Заме-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "чание"
        Me.lblWarningL5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblWarningL8
        '
        Me.lblWarningL8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWarningL8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblWarningL8.ForeColor = System.Drawing.Color.Red
        Me.lblWarningL8.Location = New System.Drawing.Point(346, 0)
        Me.lblWarningL8.Name = "lblWarningL8"
        Me.lblWarningL8.Size = New System.Drawing.Size(47, 34)
        Me.lblWarningL8.TabIndex = 6
        Me.lblWarningL8.Text = "Заме-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "чание"
        Me.lblWarningL8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblWarningL7
        '
        Me.lblWarningL7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWarningL7.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblWarningL7.ForeColor = System.Drawing.Color.Red
        Me.lblWarningL7.Location = New System.Drawing.Point(297, 0)
        Me.lblWarningL7.Name = "lblWarningL7"
        Me.lblWarningL7.Size = New System.Drawing.Size(43, 34)
        Me.lblWarningL7.TabIndex = 5
        Me.lblWarningL7.Text = "Заме-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "чание"
        Me.lblWarningL7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblWarningL2
        '
        Me.lblWarningL2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWarningL2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblWarningL2.ForeColor = System.Drawing.Color.Red
        Me.lblWarningL2.Location = New System.Drawing.Point(52, 0)
        Me.lblWarningL2.Name = "lblWarningL2"
        Me.lblWarningL2.Size = New System.Drawing.Size(43, 34)
        Me.lblWarningL2.TabIndex = 4
        Me.lblWarningL2.Text = "Заме-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "чание"
        Me.lblWarningL2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblWarningL1
        '
        Me.lblWarningL1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWarningL1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblWarningL1.ForeColor = System.Drawing.Color.Red
        Me.lblWarningL1.Location = New System.Drawing.Point(3, 0)
        Me.lblWarningL1.Name = "lblWarningL1"
        Me.lblWarningL1.Size = New System.Drawing.Size(43, 34)
        Me.lblWarningL1.TabIndex = 3
        Me.lblWarningL1.Text = "Заме-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "чание"
        Me.lblWarningL1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblWarningL4
        '
        Me.lblWarningL4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWarningL4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblWarningL4.ForeColor = System.Drawing.Color.Red
        Me.lblWarningL4.Location = New System.Drawing.Point(150, 0)
        Me.lblWarningL4.Name = "lblWarningL4"
        Me.lblWarningL4.Size = New System.Drawing.Size(43, 34)
        Me.lblWarningL4.TabIndex = 2
        Me.lblWarningL4.Text = "Заме-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "чание"
        Me.lblWarningL4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblWarningL3
        '
        Me.lblWarningL3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWarningL3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblWarningL3.ForeColor = System.Drawing.Color.Red
        Me.lblWarningL3.Location = New System.Drawing.Point(101, 0)
        Me.lblWarningL3.Name = "lblWarningL3"
        Me.lblWarningL3.Size = New System.Drawing.Size(43, 34)
        Me.lblWarningL3.TabIndex = 1
        Me.lblWarningL3.Text = "Заме-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "чание"
        Me.lblWarningL3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'tlpTop
        '
        Me.tlpTop.BackColor = System.Drawing.Color.Yellow
        Me.tlpTop.ColumnCount = 3
        Me.tlpTop.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tlpTop.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.tlpTop.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tlpTop.Controls.Add(Me.TableLayoutPanel3, 2, 0)
        Me.tlpTop.Controls.Add(Me.tlpTime, 1, 0)
        Me.tlpTop.Controls.Add(Me.tlpTatamiR, 0, 0)
        Me.tlpTop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpTop.Location = New System.Drawing.Point(0, 0)
        Me.tlpTop.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpTop.Name = "tlpTop"
        Me.tlpTop.RowCount = 1
        Me.tlpTop.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpTop.Size = New System.Drawing.Size(792, 118)
        Me.tlpTop.TabIndex = 3
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.lblNumberTatamiL, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblTatamiL, 0, 1)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(715, 3)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(74, 112)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'lblNumberTatamiL
        '
        Me.lblNumberTatamiL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNumberTatamiL.Font = New System.Drawing.Font("Microsoft Sans Serif", 39.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblNumberTatamiL.Location = New System.Drawing.Point(1, 1)
        Me.lblNumberTatamiL.Margin = New System.Windows.Forms.Padding(1)
        Me.lblNumberTatamiL.Name = "lblNumberTatamiL"
        Me.lblNumberTatamiL.Size = New System.Drawing.Size(72, 87)
        Me.lblNumberTatamiL.TabIndex = 0
        Me.lblNumberTatamiL.Text = "0"
        Me.lblNumberTatamiL.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblTatamiL
        '
        Me.lblTatamiL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTatamiL.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblTatamiL.Location = New System.Drawing.Point(1, 90)
        Me.lblTatamiL.Margin = New System.Windows.Forms.Padding(1)
        Me.lblTatamiL.Name = "lblTatamiL"
        Me.lblTatamiL.Size = New System.Drawing.Size(72, 21)
        Me.lblTatamiL.TabIndex = 1
        Me.lblTatamiL.Text = "татами"
        Me.lblTatamiL.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'tlpTatamiR
        '
        Me.tlpTatamiR.ColumnCount = 1
        Me.tlpTatamiR.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpTatamiR.Controls.Add(Me.lblNumberTatamiR, 0, 0)
        Me.tlpTatamiR.Controls.Add(Me.lblTatamiR, 0, 1)
        Me.tlpTatamiR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpTatamiR.Location = New System.Drawing.Point(3, 3)
        Me.tlpTatamiR.Name = "tlpTatamiR"
        Me.tlpTatamiR.RowCount = 2
        Me.tlpTatamiR.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.tlpTatamiR.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpTatamiR.Size = New System.Drawing.Size(73, 112)
        Me.tlpTatamiR.TabIndex = 2
        '
        'lblNumberTatamiR
        '
        Me.lblNumberTatamiR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNumberTatamiR.Font = New System.Drawing.Font("Microsoft Sans Serif", 39.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblNumberTatamiR.Location = New System.Drawing.Point(1, 1)
        Me.lblNumberTatamiR.Margin = New System.Windows.Forms.Padding(1)
        Me.lblNumberTatamiR.Name = "lblNumberTatamiR"
        Me.lblNumberTatamiR.Size = New System.Drawing.Size(71, 87)
        Me.lblNumberTatamiR.TabIndex = 0
        Me.lblNumberTatamiR.Text = "0"
        Me.lblNumberTatamiR.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblTatamiR
        '
        Me.lblTatamiR.AutoSize = True
        Me.lblTatamiR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTatamiR.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblTatamiR.Location = New System.Drawing.Point(1, 90)
        Me.lblTatamiR.Margin = New System.Windows.Forms.Padding(1)
        Me.lblTatamiR.Name = "lblTatamiR"
        Me.lblTatamiR.Size = New System.Drawing.Size(71, 21)
        Me.lblTatamiR.TabIndex = 1
        Me.lblTatamiR.Text = "татами"
        Me.lblTatamiR.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmScore
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(792, 473)
        Me.Controls.Add(Me.tlpMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(800, 500)
        Me.Name = "frmScore"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "БрагинСчет"
        Me.tlpScore.ResumeLayout(False)
        Me.tlpTime.ResumeLayout(False)
        Me.tlpTime.PerformLayout()
        Me.tlpMain.ResumeLayout(False)
        Me.tlpWarnings.ResumeLayout(False)
        Me.tlpWarningsR.ResumeLayout(False)
        Me.tlpWarningsL.ResumeLayout(False)
        Me.tlpTop.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.tlpTatamiR.ResumeLayout(False)
        Me.tlpTatamiR.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tlpScore As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblScoreR As System.Windows.Forms.Label
    Friend WithEvents lblScoreL As System.Windows.Forms.Label
    Friend WithEvents lblNameR As System.Windows.Forms.Label
    Friend WithEvents lblNameL As System.Windows.Forms.Label
    Friend WithEvents tlpTime As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents lblTypeTime As System.Windows.Forms.Label
    Friend WithEvents lblWaitingTimeR As System.Windows.Forms.Label
    Friend WithEvents lblWaitingTimeL As System.Windows.Forms.Label
    Friend WithEvents tlpMain As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblCategory As System.Windows.Forms.Label
    Friend WithEvents lblCompletitionName As System.Windows.Forms.Label
    Friend WithEvents tlpWarnings As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpWarningsR As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpWarningsL As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblWarningR1 As System.Windows.Forms.Label
    Friend WithEvents lblWarningR8 As System.Windows.Forms.Label
    Friend WithEvents lblWarningR7 As System.Windows.Forms.Label
    Friend WithEvents lblWarningR6 As System.Windows.Forms.Label
    Friend WithEvents lblWarningR5 As System.Windows.Forms.Label
    Friend WithEvents lblWarningR4 As System.Windows.Forms.Label
    Friend WithEvents lblWarningR3 As System.Windows.Forms.Label
    Friend WithEvents lblWarningR2 As System.Windows.Forms.Label
    Friend WithEvents lblWarningL6 As System.Windows.Forms.Label
    Friend WithEvents lblWarningL5 As System.Windows.Forms.Label
    Friend WithEvents lblWarningL8 As System.Windows.Forms.Label
    Friend WithEvents lblWarningL7 As System.Windows.Forms.Label
    Friend WithEvents lblWarningL2 As System.Windows.Forms.Label
    Friend WithEvents lblWarningL1 As System.Windows.Forms.Label
    Friend WithEvents lblWarningL4 As System.Windows.Forms.Label
    Friend WithEvents lblWarningL3 As System.Windows.Forms.Label
    Friend WithEvents tlpTop As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpTatamiR As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblNumberTatamiL As System.Windows.Forms.Label
    Friend WithEvents lblTatamiL As System.Windows.Forms.Label
    Friend WithEvents lblNumberTatamiR As System.Windows.Forms.Label
    Friend WithEvents lblTatamiR As System.Windows.Forms.Label
    Friend WithEvents lblHistoryR As System.Windows.Forms.Label
    Friend WithEvents lblHistoryL As System.Windows.Forms.Label
End Class
