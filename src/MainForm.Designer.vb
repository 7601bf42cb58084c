<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.nmSensor1 = New System.Windows.Forms.NumericUpDown
        Me.nmSensor2 = New System.Windows.Forms.NumericUpDown
        Me.nmSensor3 = New System.Windows.Forms.NumericUpDown
        Me.nmSensor4 = New System.Windows.Forms.NumericUpDown
        Me.nmSensor5 = New System.Windows.Forms.NumericUpDown
        Me.nmInterval = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.TxtFileName = New System.Windows.Forms.TextBox
        Me.btnFileLocation = New System.Windows.Forms.Button
        Me.btnStart = New System.Windows.Forms.Button
        Me.btnStop = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblCount = New System.Windows.Forms.Label
        Me.timerSensor = New System.Windows.Forms.Timer(Me.components)
        Me.cmbSensor1 = New System.Windows.Forms.ComboBox
        Me.CmbSensor5 = New System.Windows.Forms.ComboBox
        Me.CmbSensor4 = New System.Windows.Forms.ComboBox
        Me.CmbSensor3 = New System.Windows.Forms.ComboBox
        Me.CmbSensor2 = New System.Windows.Forms.ComboBox
        Me.lblNumbers = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.min1 = New System.Windows.Forms.TextBox
        Me.max1 = New System.Windows.Forms.TextBox
        Me.max2 = New System.Windows.Forms.TextBox
        Me.min2 = New System.Windows.Forms.TextBox
        Me.max3 = New System.Windows.Forms.TextBox
        Me.min3 = New System.Windows.Forms.TextBox
        Me.max4 = New System.Windows.Forms.TextBox
        Me.min4 = New System.Windows.Forms.TextBox
        Me.max5 = New System.Windows.Forms.TextBox
        Me.min5 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.start5 = New System.Windows.Forms.TextBox
        Me.start4 = New System.Windows.Forms.TextBox
        Me.start3 = New System.Windows.Forms.TextBox
        Me.start2 = New System.Windows.Forms.TextBox
        Me.start1 = New System.Windows.Forms.TextBox
        Me.ShowData = New System.Windows.Forms.Button
        CType(Me.nmSensor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmSensor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmSensor3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmSensor4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmSensor5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'nmSensor1
        '
        Me.nmSensor1.Location = New System.Drawing.Point(29, 75)
        Me.nmSensor1.Name = "nmSensor1"
        Me.nmSensor1.Size = New System.Drawing.Size(59, 20)
        Me.nmSensor1.TabIndex = 0
        '
        'nmSensor2
        '
        Me.nmSensor2.Location = New System.Drawing.Point(29, 101)
        Me.nmSensor2.Name = "nmSensor2"
        Me.nmSensor2.Size = New System.Drawing.Size(59, 20)
        Me.nmSensor2.TabIndex = 1
        '
        'nmSensor3
        '
        Me.nmSensor3.Location = New System.Drawing.Point(29, 127)
        Me.nmSensor3.Name = "nmSensor3"
        Me.nmSensor3.Size = New System.Drawing.Size(59, 20)
        Me.nmSensor3.TabIndex = 2
        '
        'nmSensor4
        '
        Me.nmSensor4.Location = New System.Drawing.Point(29, 153)
        Me.nmSensor4.Name = "nmSensor4"
        Me.nmSensor4.Size = New System.Drawing.Size(59, 20)
        Me.nmSensor4.TabIndex = 3
        '
        'nmSensor5
        '
        Me.nmSensor5.Location = New System.Drawing.Point(29, 179)
        Me.nmSensor5.Name = "nmSensor5"
        Me.nmSensor5.Size = New System.Drawing.Size(59, 20)
        Me.nmSensor5.TabIndex = 4
        '
        'nmInterval
        '
        Me.nmInterval.Location = New System.Drawing.Point(29, 227)
        Me.nmInterval.Maximum = New Decimal(New Integer() {99000, 0, 0, 0})
        Me.nmInterval.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nmInterval.Name = "nmInterval"
        Me.nmInterval.Size = New System.Drawing.Size(59, 20)
        Me.nmInterval.TabIndex = 5
        Me.nmInterval.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(103, 229)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(159, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Sensor Generation Interval (sec)"
        '
        'TxtFileName
        '
        Me.TxtFileName.Location = New System.Drawing.Point(30, 275)
        Me.TxtFileName.Name = "TxtFileName"
        Me.TxtFileName.Size = New System.Drawing.Size(328, 20)
        Me.TxtFileName.TabIndex = 12
        '
        'btnFileLocation
        '
        Me.btnFileLocation.Location = New System.Drawing.Point(364, 275)
        Me.btnFileLocation.Name = "btnFileLocation"
        Me.btnFileLocation.Size = New System.Drawing.Size(23, 20)
        Me.btnFileLocation.TabIndex = 13
        Me.btnFileLocation.Text = "::"
        Me.btnFileLocation.UseVisualStyleBackColor = True
        '
        'btnStart
        '
        Me.btnStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStart.ForeColor = System.Drawing.Color.DarkGreen
        Me.btnStart.Location = New System.Drawing.Point(143, 315)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(96, 36)
        Me.btnStart.TabIndex = 14
        Me.btnStart.Text = "START"
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'btnStop
        '
        Me.btnStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStop.ForeColor = System.Drawing.Color.Red
        Me.btnStop.Location = New System.Drawing.Point(244, 315)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(92, 36)
        Me.btnStop.TabIndex = 16
        Me.btnStop.Text = "STOP"
        Me.btnStop.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(359, 315)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(87, 36)
        Me.btnExit.TabIndex = 17
        Me.btnExit.Text = "EXIT"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(390, 24)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "SENSOR GENERATION DEMONSTRATION"
        '
        'lblCount
        '
        Me.lblCount.BackColor = System.Drawing.Color.White
        Me.lblCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCount.Location = New System.Drawing.Point(7, 315)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(52, 35)
        Me.lblCount.TabIndex = 19
        Me.lblCount.Text = "0"
        Me.lblCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'timerSensor
        '
        Me.timerSensor.Interval = 10000
        '
        'cmbSensor1
        '
        Me.cmbSensor1.FormattingEnabled = True
        Me.cmbSensor1.Location = New System.Drawing.Point(102, 75)
        Me.cmbSensor1.Name = "cmbSensor1"
        Me.cmbSensor1.Size = New System.Drawing.Size(188, 21)
        Me.cmbSensor1.TabIndex = 20
        '
        'CmbSensor5
        '
        Me.CmbSensor5.FormattingEnabled = True
        Me.CmbSensor5.Location = New System.Drawing.Point(102, 178)
        Me.CmbSensor5.Name = "CmbSensor5"
        Me.CmbSensor5.Size = New System.Drawing.Size(188, 21)
        Me.CmbSensor5.TabIndex = 21
        '
        'CmbSensor4
        '
        Me.CmbSensor4.FormattingEnabled = True
        Me.CmbSensor4.Location = New System.Drawing.Point(102, 152)
        Me.CmbSensor4.Name = "CmbSensor4"
        Me.CmbSensor4.Size = New System.Drawing.Size(188, 21)
        Me.CmbSensor4.TabIndex = 23
        '
        'CmbSensor3
        '
        Me.CmbSensor3.FormattingEnabled = True
        Me.CmbSensor3.Location = New System.Drawing.Point(101, 126)
        Me.CmbSensor3.Name = "CmbSensor3"
        Me.CmbSensor3.Size = New System.Drawing.Size(188, 21)
        Me.CmbSensor3.TabIndex = 24
        '
        'CmbSensor2
        '
        Me.CmbSensor2.FormattingEnabled = True
        Me.CmbSensor2.Location = New System.Drawing.Point(102, 100)
        Me.CmbSensor2.Name = "CmbSensor2"
        Me.CmbSensor2.Size = New System.Drawing.Size(188, 21)
        Me.CmbSensor2.TabIndex = 25
        '
        'lblNumbers
        '
        Me.lblNumbers.AutoSize = True
        Me.lblNumbers.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumbers.Location = New System.Drawing.Point(29, 54)
        Me.lblNumbers.Name = "lblNumbers"
        Me.lblNumbers.Size = New System.Drawing.Size(63, 16)
        Me.lblNumbers.TabIndex = 26
        Me.lblNumbers.Text = "Numbers"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(103, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 16)
        Me.Label2.TabIndex = 27
        Me.Label2.Text = "Sensor Types"
        '
        'min1
        '
        Me.min1.Location = New System.Drawing.Point(296, 76)
        Me.min1.Name = "min1"
        Me.min1.Size = New System.Drawing.Size(46, 20)
        Me.min1.TabIndex = 28
        Me.min1.Text = "0"
        Me.min1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'max1
        '
        Me.max1.Location = New System.Drawing.Point(348, 76)
        Me.max1.Name = "max1"
        Me.max1.Size = New System.Drawing.Size(46, 20)
        Me.max1.TabIndex = 29
        Me.max1.Text = "0"
        Me.max1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'max2
        '
        Me.max2.Location = New System.Drawing.Point(348, 100)
        Me.max2.Name = "max2"
        Me.max2.Size = New System.Drawing.Size(46, 20)
        Me.max2.TabIndex = 31
        Me.max2.Text = "0"
        Me.max2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'min2
        '
        Me.min2.Location = New System.Drawing.Point(296, 100)
        Me.min2.Name = "min2"
        Me.min2.Size = New System.Drawing.Size(46, 20)
        Me.min2.TabIndex = 30
        Me.min2.Text = "0"
        Me.min2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'max3
        '
        Me.max3.Location = New System.Drawing.Point(348, 126)
        Me.max3.Name = "max3"
        Me.max3.Size = New System.Drawing.Size(46, 20)
        Me.max3.TabIndex = 33
        Me.max3.Text = "0"
        Me.max3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'min3
        '
        Me.min3.Location = New System.Drawing.Point(296, 126)
        Me.min3.Name = "min3"
        Me.min3.Size = New System.Drawing.Size(46, 20)
        Me.min3.TabIndex = 32
        Me.min3.Text = "0"
        Me.min3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'max4
        '
        Me.max4.Location = New System.Drawing.Point(348, 152)
        Me.max4.Name = "max4"
        Me.max4.Size = New System.Drawing.Size(46, 20)
        Me.max4.TabIndex = 35
        Me.max4.Text = "0"
        Me.max4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'min4
        '
        Me.min4.Location = New System.Drawing.Point(296, 152)
        Me.min4.Name = "min4"
        Me.min4.Size = New System.Drawing.Size(46, 20)
        Me.min4.TabIndex = 34
        Me.min4.Text = "0"
        Me.min4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'max5
        '
        Me.max5.Location = New System.Drawing.Point(348, 178)
        Me.max5.Name = "max5"
        Me.max5.Size = New System.Drawing.Size(46, 20)
        Me.max5.TabIndex = 37
        Me.max5.Text = "0"
        Me.max5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'min5
        '
        Me.min5.Location = New System.Drawing.Point(296, 178)
        Me.min5.Name = "min5"
        Me.min5.Size = New System.Drawing.Size(46, 20)
        Me.min5.TabIndex = 36
        Me.min5.Text = "0"
        Me.min5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(302, 54)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 16)
        Me.Label3.TabIndex = 38
        Me.Label3.Text = "Low"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(351, 54)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 16)
        Me.Label4.TabIndex = 39
        Me.Label4.Text = "High"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(403, 54)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 16)
        Me.Label5.TabIndex = 45
        Me.Label5.Text = "Start"
        '
        'start5
        '
        Me.start5.Location = New System.Drawing.Point(400, 178)
        Me.start5.Name = "start5"
        Me.start5.Size = New System.Drawing.Size(46, 20)
        Me.start5.TabIndex = 44
        Me.start5.Text = "0"
        Me.start5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'start4
        '
        Me.start4.Location = New System.Drawing.Point(400, 152)
        Me.start4.Name = "start4"
        Me.start4.Size = New System.Drawing.Size(46, 20)
        Me.start4.TabIndex = 43
        Me.start4.Text = "0"
        Me.start4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'start3
        '
        Me.start3.Location = New System.Drawing.Point(400, 126)
        Me.start3.Name = "start3"
        Me.start3.Size = New System.Drawing.Size(46, 20)
        Me.start3.TabIndex = 42
        Me.start3.Text = "0"
        Me.start3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'start2
        '
        Me.start2.Location = New System.Drawing.Point(400, 100)
        Me.start2.Name = "start2"
        Me.start2.Size = New System.Drawing.Size(46, 20)
        Me.start2.TabIndex = 41
        Me.start2.Text = "0"
        Me.start2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'start1
        '
        Me.start1.Location = New System.Drawing.Point(400, 76)
        Me.start1.Name = "start1"
        Me.start1.Size = New System.Drawing.Size(46, 20)
        Me.start1.TabIndex = 40
        Me.start1.Text = "0"
        Me.start1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ShowData
        '
        Me.ShowData.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.ShowData.Location = New System.Drawing.Point(403, 260)
        Me.ShowData.Name = "Button1"
        Me.ShowData.Size = New System.Drawing.Size(42, 41)
        Me.ShowData.TabIndex = 46
        Me.ShowData.UseVisualStyleBackColor = True
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(457, 358)
        Me.Controls.Add(Me.ShowData)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.start5)
        Me.Controls.Add(Me.start4)
        Me.Controls.Add(Me.start3)
        Me.Controls.Add(Me.start2)
        Me.Controls.Add(Me.start1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.max5)
        Me.Controls.Add(Me.min5)
        Me.Controls.Add(Me.max4)
        Me.Controls.Add(Me.min4)
        Me.Controls.Add(Me.max3)
        Me.Controls.Add(Me.min3)
        Me.Controls.Add(Me.max2)
        Me.Controls.Add(Me.min2)
        Me.Controls.Add(Me.max1)
        Me.Controls.Add(Me.min1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblNumbers)
        Me.Controls.Add(Me.CmbSensor2)
        Me.Controls.Add(Me.CmbSensor3)
        Me.Controls.Add(Me.CmbSensor4)
        Me.Controls.Add(Me.CmbSensor5)
        Me.Controls.Add(Me.cmbSensor1)
        Me.Controls.Add(Me.lblCount)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnStop)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.btnFileLocation)
        Me.Controls.Add(Me.TxtFileName)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.nmInterval)
        Me.Controls.Add(Me.nmSensor5)
        Me.Controls.Add(Me.nmSensor4)
        Me.Controls.Add(Me.nmSensor3)
        Me.Controls.Add(Me.nmSensor2)
        Me.Controls.Add(Me.nmSensor1)
        Me.Name = "MainForm"
        Me.Text = "Sensor Demo"
        CType(Me.nmSensor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmSensor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmSensor3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmSensor4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmSensor5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmInterval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents nmSensor1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmSensor2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmSensor3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmSensor4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmSensor5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmInterval As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtFileName As System.Windows.Forms.TextBox
    Friend WithEvents btnFileLocation As System.Windows.Forms.Button
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents btnStop As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblCount As System.Windows.Forms.Label
    Friend WithEvents timerSensor As System.Windows.Forms.Timer
    Friend WithEvents cmbSensor1 As System.Windows.Forms.ComboBox
    Friend WithEvents CmbSensor5 As System.Windows.Forms.ComboBox
    Friend WithEvents CmbSensor4 As System.Windows.Forms.ComboBox
    Friend WithEvents CmbSensor3 As System.Windows.Forms.ComboBox
    Friend WithEvents CmbSensor2 As System.Windows.Forms.ComboBox
    Friend WithEvents lblNumbers As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents min1 As System.Windows.Forms.TextBox
    Friend WithEvents max1 As System.Windows.Forms.TextBox
    Friend WithEvents max2 As System.Windows.Forms.TextBox
    Friend WithEvents min2 As System.Windows.Forms.TextBox
    Friend WithEvents max3 As System.Windows.Forms.TextBox
    Friend WithEvents min3 As System.Windows.Forms.TextBox
    Friend WithEvents max4 As System.Windows.Forms.TextBox
    Friend WithEvents min4 As System.Windows.Forms.TextBox
    Friend WithEvents max5 As System.Windows.Forms.TextBox
    Friend WithEvents min5 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents start5 As System.Windows.Forms.TextBox
    Friend WithEvents start4 As System.Windows.Forms.TextBox
    Friend WithEvents start3 As System.Windows.Forms.TextBox
    Friend WithEvents start2 As System.Windows.Forms.TextBox
    Friend WithEvents start1 As System.Windows.Forms.TextBox
    Friend WithEvents ShowData As System.Windows.Forms.Button

End Class
