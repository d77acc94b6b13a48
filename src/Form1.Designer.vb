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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.timer1_load = New System.Windows.Forms.Button()
        Me.timer1_save = New System.Windows.Forms.Button()
        Me.timer1_ping = New System.Windows.Forms.Button()
        Me.timer1_reset = New System.Windows.Forms.Button()
        Me.timer1_stop = New System.Windows.Forms.Button()
        Me.timer1_start = New System.Windows.Forms.Button()
        Me.timer1_progbar = New System.Windows.Forms.ProgressBar()
        Me.timer1_notify = New System.Windows.Forms.TextBox()
        Me.timer1_h = New System.Windows.Forms.NumericUpDown()
        Me.timer1_m = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.timer1_s = New System.Windows.Forms.NumericUpDown()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.timer2_load = New System.Windows.Forms.Button()
        Me.timer2_save = New System.Windows.Forms.Button()
        Me.timer2_ping = New System.Windows.Forms.Button()
        Me.timer2_reset = New System.Windows.Forms.Button()
        Me.timer2_stop = New System.Windows.Forms.Button()
        Me.timer2_start = New System.Windows.Forms.Button()
        Me.timer2_progbar = New System.Windows.Forms.ProgressBar()
        Me.timer2_notify = New System.Windows.Forms.TextBox()
        Me.timer2_h = New System.Windows.Forms.NumericUpDown()
        Me.timer2_m = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.timer2_s = New System.Windows.Forms.NumericUpDown()
        Me.ticker1 = New System.Windows.Forms.Timer(Me.components)
        Me.ticker2 = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.timer1_h, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.timer1_m, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.timer1_s, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.timer2_h, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.timer2_m, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.timer2_s, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(9, 9)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(542, 311)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.timer1_load)
        Me.TabPage1.Controls.Add(Me.timer1_save)
        Me.TabPage1.Controls.Add(Me.timer1_ping)
        Me.TabPage1.Controls.Add(Me.timer1_reset)
        Me.TabPage1.Controls.Add(Me.timer1_stop)
        Me.TabPage1.Controls.Add(Me.timer1_start)
        Me.TabPage1.Controls.Add(Me.timer1_progbar)
        Me.TabPage1.Controls.Add(Me.timer1_notify)
        Me.TabPage1.Controls.Add(Me.timer1_h)
        Me.TabPage1.Controls.Add(Me.timer1_m)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.timer1_s)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(534, 285)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Timer 1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'timer1_load
        '
        Me.timer1_load.Location = New System.Drawing.Point(422, 48)
        Me.timer1_load.Name = "timer1_load"
        Me.timer1_load.Size = New System.Drawing.Size(85, 19)
        Me.timer1_load.TabIndex = 12
        Me.timer1_load.Text = "Load"
        Me.timer1_load.UseVisualStyleBackColor = True
        '
        'timer1_save
        '
        Me.timer1_save.Location = New System.Drawing.Point(422, 23)
        Me.timer1_save.Name = "timer1_save"
        Me.timer1_save.Size = New System.Drawing.Size(85, 19)
        Me.timer1_save.TabIndex = 11
        Me.timer1_save.Text = "Save"
        Me.timer1_save.UseVisualStyleBackColor = True
        '
        'timer1_ping
        '
        Me.timer1_ping.Location = New System.Drawing.Point(420, 198)
        Me.timer1_ping.Name = "timer1_ping"
        Me.timer1_ping.Size = New System.Drawing.Size(88, 33)
        Me.timer1_ping.TabIndex = 10
        Me.timer1_ping.Text = "Ping"
        Me.timer1_ping.UseVisualStyleBackColor = True
        '
        'timer1_reset
        '
        Me.timer1_reset.Location = New System.Drawing.Point(285, 198)
        Me.timer1_reset.Name = "timer1_reset"
        Me.timer1_reset.Size = New System.Drawing.Size(129, 33)
        Me.timer1_reset.TabIndex = 9
        Me.timer1_reset.Text = "Reset"
        Me.timer1_reset.UseVisualStyleBackColor = True
        '
        'timer1_stop
        '
        Me.timer1_stop.Location = New System.Drawing.Point(150, 198)
        Me.timer1_stop.Name = "timer1_stop"
        Me.timer1_stop.Size = New System.Drawing.Size(129, 33)
        Me.timer1_stop.TabIndex = 8
        Me.timer1_stop.Text = "Stop"
        Me.timer1_stop.UseVisualStyleBackColor = True
        '
        'timer1_start
        '
        Me.timer1_start.Location = New System.Drawing.Point(15, 198)
        Me.timer1_start.Name = "timer1_start"
        Me.timer1_start.Size = New System.Drawing.Size(129, 33)
        Me.timer1_start.TabIndex = 7
        Me.timer1_start.Text = "Start"
        Me.timer1_start.UseVisualStyleBackColor = True
        '
        'timer1_progbar
        '
        Me.timer1_progbar.Location = New System.Drawing.Point(15, 237)
        Me.timer1_progbar.Name = "timer1_progbar"
        Me.timer1_progbar.Size = New System.Drawing.Size(493, 33)
        Me.timer1_progbar.TabIndex = 6
        '
        'timer1_notify
        '
        Me.timer1_notify.Location = New System.Drawing.Point(15, 75)
        Me.timer1_notify.Multiline = True
        Me.timer1_notify.Name = "timer1_notify"
        Me.timer1_notify.Size = New System.Drawing.Size(493, 113)
        Me.timer1_notify.TabIndex = 5
        '
        'timer1_h
        '
        Me.timer1_h.Location = New System.Drawing.Point(315, 23)
        Me.timer1_h.Name = "timer1_h"
        Me.timer1_h.Size = New System.Drawing.Size(93, 20)
        Me.timer1_h.TabIndex = 4
        '
        'timer1_m
        '
        Me.timer1_m.Location = New System.Drawing.Point(218, 23)
        Me.timer1_m.Name = "timer1_m"
        Me.timer1_m.Size = New System.Drawing.Size(91, 20)
        Me.timer1_m.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Notification Text:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(111, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Time Interval (S/M/H)"
        '
        'timer1_s
        '
        Me.timer1_s.Location = New System.Drawing.Point(129, 23)
        Me.timer1_s.Name = "timer1_s"
        Me.timer1_s.Size = New System.Drawing.Size(83, 20)
        Me.timer1_s.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.timer2_load)
        Me.TabPage2.Controls.Add(Me.timer2_save)
        Me.TabPage2.Controls.Add(Me.timer2_ping)
        Me.TabPage2.Controls.Add(Me.timer2_reset)
        Me.TabPage2.Controls.Add(Me.timer2_stop)
        Me.TabPage2.Controls.Add(Me.timer2_start)
        Me.TabPage2.Controls.Add(Me.timer2_progbar)
        Me.TabPage2.Controls.Add(Me.timer2_notify)
        Me.TabPage2.Controls.Add(Me.timer2_h)
        Me.TabPage2.Controls.Add(Me.timer2_m)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.timer2_s)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(534, 285)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Timer 2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'timer2_load
        '
        Me.timer2_load.Location = New System.Drawing.Point(421, 44)
        Me.timer2_load.Name = "timer2_load"
        Me.timer2_load.Size = New System.Drawing.Size(85, 19)
        Me.timer2_load.TabIndex = 23
        Me.timer2_load.Text = "Load"
        Me.timer2_load.UseVisualStyleBackColor = True
        '
        'timer2_save
        '
        Me.timer2_save.Location = New System.Drawing.Point(421, 19)
        Me.timer2_save.Name = "timer2_save"
        Me.timer2_save.Size = New System.Drawing.Size(85, 19)
        Me.timer2_save.TabIndex = 22
        Me.timer2_save.Text = "Save"
        Me.timer2_save.UseVisualStyleBackColor = True
        '
        'timer2_ping
        '
        Me.timer2_ping.Location = New System.Drawing.Point(427, 194)
        Me.timer2_ping.Name = "timer2_ping"
        Me.timer2_ping.Size = New System.Drawing.Size(88, 33)
        Me.timer2_ping.TabIndex = 21
        Me.timer2_ping.Text = "Ping"
        Me.timer2_ping.UseVisualStyleBackColor = True
        '
        'timer2_reset
        '
        Me.timer2_reset.Location = New System.Drawing.Point(292, 194)
        Me.timer2_reset.Name = "timer2_reset"
        Me.timer2_reset.Size = New System.Drawing.Size(129, 33)
        Me.timer2_reset.TabIndex = 20
        Me.timer2_reset.Text = "Reset"
        Me.timer2_reset.UseVisualStyleBackColor = True
        '
        'timer2_stop
        '
        Me.timer2_stop.Location = New System.Drawing.Point(157, 194)
        Me.timer2_stop.Name = "timer2_stop"
        Me.timer2_stop.Size = New System.Drawing.Size(129, 33)
        Me.timer2_stop.TabIndex = 19
        Me.timer2_stop.Text = "Stop"
        Me.timer2_stop.UseVisualStyleBackColor = True
        '
        'timer2_start
        '
        Me.timer2_start.Location = New System.Drawing.Point(22, 194)
        Me.timer2_start.Name = "timer2_start"
        Me.timer2_start.Size = New System.Drawing.Size(129, 33)
        Me.timer2_start.TabIndex = 18
        Me.timer2_start.Text = "Start"
        Me.timer2_start.UseVisualStyleBackColor = True
        '
        'timer2_progbar
        '
        Me.timer2_progbar.Location = New System.Drawing.Point(22, 233)
        Me.timer2_progbar.Name = "timer2_progbar"
        Me.timer2_progbar.Size = New System.Drawing.Size(493, 33)
        Me.timer2_progbar.TabIndex = 17
        '
        'timer2_notify
        '
        Me.timer2_notify.Location = New System.Drawing.Point(22, 71)
        Me.timer2_notify.Multiline = True
        Me.timer2_notify.Name = "timer2_notify"
        Me.timer2_notify.Size = New System.Drawing.Size(493, 113)
        Me.timer2_notify.TabIndex = 16
        '
        'timer2_h
        '
        Me.timer2_h.Location = New System.Drawing.Point(322, 19)
        Me.timer2_h.Name = "timer2_h"
        Me.timer2_h.Size = New System.Drawing.Size(93, 20)
        Me.timer2_h.TabIndex = 15
        '
        'timer2_m
        '
        Me.timer2_m.Location = New System.Drawing.Point(225, 19)
        Me.timer2_m.Name = "timer2_m"
        Me.timer2_m.Size = New System.Drawing.Size(91, 20)
        Me.timer2_m.TabIndex = 14
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(19, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Notification Text:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(19, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(111, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Time Interval (S/M/H)"
        '
        'timer2_s
        '
        Me.timer2_s.Location = New System.Drawing.Point(136, 19)
        Me.timer2_s.Name = "timer2_s"
        Me.timer2_s.Size = New System.Drawing.Size(83, 20)
        Me.timer2_s.TabIndex = 11
        '
        'ticker1
        '
        Me.ticker1.Interval = 1000
        '
        'ticker2
        '
        Me.ticker2.Interval = 1000
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(558, 326)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Notification Timer"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.timer1_h, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.timer1_m, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.timer1_s, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.timer2_h, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.timer2_m, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.timer2_s, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents timer1_s As System.Windows.Forms.NumericUpDown
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents timer1_ping As System.Windows.Forms.Button
    Friend WithEvents timer1_reset As System.Windows.Forms.Button
    Friend WithEvents timer1_stop As System.Windows.Forms.Button
    Friend WithEvents timer1_start As System.Windows.Forms.Button
    Friend WithEvents timer1_progbar As System.Windows.Forms.ProgressBar
    Friend WithEvents timer1_notify As System.Windows.Forms.TextBox
    Friend WithEvents timer1_h As System.Windows.Forms.NumericUpDown
    Friend WithEvents timer1_m As System.Windows.Forms.NumericUpDown
    Friend WithEvents timer2_ping As System.Windows.Forms.Button
    Friend WithEvents timer2_reset As System.Windows.Forms.Button
    Friend WithEvents timer2_stop As System.Windows.Forms.Button
    Friend WithEvents timer2_start As System.Windows.Forms.Button
    Friend WithEvents timer2_progbar As System.Windows.Forms.ProgressBar
    Friend WithEvents timer2_notify As System.Windows.Forms.TextBox
    Friend WithEvents timer2_h As System.Windows.Forms.NumericUpDown
    Friend WithEvents timer2_m As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents timer2_s As System.Windows.Forms.NumericUpDown
    Friend WithEvents ticker1 As System.Windows.Forms.Timer
    Friend WithEvents timer1_load As System.Windows.Forms.Button
    Friend WithEvents timer1_save As System.Windows.Forms.Button
    Friend WithEvents timer2_load As System.Windows.Forms.Button
    Friend WithEvents timer2_save As System.Windows.Forms.Button
    Friend WithEvents ticker2 As System.Windows.Forms.Timer

End Class
