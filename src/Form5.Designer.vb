<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox31 = New System.Windows.Forms.CheckBox()
        Me.CheckBox25 = New System.Windows.Forms.CheckBox()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.CheckBox29 = New System.Windows.Forms.CheckBox()
        Me.CheckBox28 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.CheckBox26 = New System.Windows.Forms.CheckBox()
        Me.CheckBox27 = New System.Windows.Forms.CheckBox()
        Me.CheckBox30 = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(12, 12)
        Me.CheckBox1.Size = New System.Drawing.Size(190, 17)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "Sound"
        '
        'CheckBox9
        '
        Me.CheckBox9.Location = New System.Drawing.Point(12, 35)
        Me.CheckBox9.Size = New System.Drawing.Size(190, 17)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.TabIndex = 1
        Me.CheckBox9.Text = "Start with Windows"
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(12, 58)
        Me.CheckBox4.Size = New System.Drawing.Size(190, 17)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.TabIndex = 2
        Me.CheckBox4.Text = "Beep on update"
        '
        'CheckBox12
        '
        Me.CheckBox12.Location = New System.Drawing.Point(12, 81)
        Me.CheckBox12.Size = New System.Drawing.Size(190, 17)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.TabIndex = 3
        Me.CheckBox12.Text = "Full opacity while updating"
        '
        'CheckBox31
        '
        Me.CheckBox31.Location = New System.Drawing.Point(12, 104)
        Me.CheckBox31.Size = New System.Drawing.Size(190, 17)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.TabIndex = 4
        Me.CheckBox31.Text = "Voice functions"
        '
        'CheckBox25
        '
        Me.CheckBox25.Location = New System.Drawing.Point(12, 127)
        Me.CheckBox25.Size = New System.Drawing.Size(190, 17)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.TabIndex = 5
        Me.CheckBox25.Text = "Speak the time"
        '
        'CheckBox20
        '
        Me.CheckBox20.Location = New System.Drawing.Point(12, 150)
        Me.CheckBox20.Size = New System.Drawing.Size(190, 17)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.TabIndex = 6
        Me.CheckBox20.Text = "Speak the weather"
        '
        'CheckBox29
        '
        Me.CheckBox29.Location = New System.Drawing.Point(12, 173)
        Me.CheckBox29.Size = New System.Drawing.Size(190, 17)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.TabIndex = 7
        Me.CheckBox29.Text = "Speak the battery state"
        '
        'CheckBox28
        '
        Me.CheckBox28.Location = New System.Drawing.Point(12, 196)
        Me.CheckBox28.Size = New System.Drawing.Size(190, 17)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.TabIndex = 8
        Me.CheckBox28.Text = "Option 28"
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(12, 219)
        Me.CheckBox5.Size = New System.Drawing.Size(190, 17)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.TabIndex = 9
        Me.CheckBox5.Text = "Option 5"
        '
        'CheckBox7
        '
        Me.CheckBox7.Location = New System.Drawing.Point(12, 242)
        Me.CheckBox7.Size = New System.Drawing.Size(190, 17)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.TabIndex = 10
        Me.CheckBox7.Text = "Option 7"
        '
        'CheckBox8
        '
        Me.CheckBox8.Location = New System.Drawing.Point(12, 265)
        Me.CheckBox8.Size = New System.Drawing.Size(190, 17)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.TabIndex = 11
        Me.CheckBox8.Text = "Option 8"
        '
        'CheckBox10
        '
        Me.CheckBox10.Location = New System.Drawing.Point(12, 288)
        Me.CheckBox10.Size = New System.Drawing.Size(190, 17)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.TabIndex = 12
        Me.CheckBox10.Text = "Option 10"
        '
        'CheckBox11
        '
        Me.CheckBox11.Location = New System.Drawing.Point(12, 311)
        Me.CheckBox11.Size = New System.Drawing.Size(190, 17)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.TabIndex = 13
        Me.CheckBox11.Text = "Option 11"
        '
        'CheckBox13
        '
        Me.CheckBox13.Location = New System.Drawing.Point(222, 12)
        Me.CheckBox13.Size = New System.Drawing.Size(190, 17)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.TabIndex = 14
        Me.CheckBox13.Text = "Option 13"
        '
        'CheckBox14
        '
        Me.CheckBox14.Location = New System.Drawing.Point(222, 35)
        Me.CheckBox14.Size = New System.Drawing.Size(190, 17)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.TabIndex = 15
        Me.CheckBox14.Text = "Option 14"
        '
        'CheckBox15
        '
        Me.CheckBox15.Location = New System.Drawing.Point(222, 58)
        Me.CheckBox15.Size = New System.Drawing.Size(190, 17)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.TabIndex = 16
        Me.CheckBox15.Text = "Option 15"
        '
        'CheckBox16
        '
        Me.CheckBox16.Location = New System.Drawing.Point(222, 81)
        Me.CheckBox16.Size = New System.Drawing.Size(190, 17)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.TabIndex = 17
        Me.CheckBox16.Text = "Option 16"
        '
        'CheckBox17
        '
        Me.CheckBox17.Location = New System.Drawing.Point(222, 104)
        Me.CheckBox17.Size = New System.Drawing.Size(190, 17)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.TabIndex = 18
        Me.CheckBox17.Text = "Option 17"
        '
        'CheckBox18
        '
        Me.CheckBox18.Location = New System.Drawing.Point(222, 127)
        Me.CheckBox18.Size = New System.Drawing.Size(190, 17)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.TabIndex = 19
        Me.CheckBox18.Text = "Option 18"
        '
        'CheckBox19
        '
        Me.CheckBox19.Location = New System.Drawing.Point(222, 150)
        Me.CheckBox19.Size = New System.Drawing.Size(190, 17)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.TabIndex = 20
        Me.CheckBox19.Text = "Option 19"
        '
        'CheckBox22
        '
        Me.CheckBox22.Location = New System.Drawing.Point(222, 173)
        Me.CheckBox22.Size = New System.Drawing.Size(190, 17)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.TabIndex = 21
        Me.CheckBox22.Text = "Option 22"
        '
        'CheckBox23
        '
        Me.CheckBox23.Location = New System.Drawing.Point(222, 196)
        Me.CheckBox23.Size = New System.Drawing.Size(190, 17)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.TabIndex = 22
        Me.CheckBox23.Text = "Option 23"
        '
        'CheckBox24
        '
        Me.CheckBox24.Location = New System.Drawing.Point(222, 219)
        Me.CheckBox24.Size = New System.Drawing.Size(190, 17)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.TabIndex = 23
        Me.CheckBox24.Text = "Option 24"
        '
        'CheckBox26
        '
        Me.CheckBox26.Location = New System.Drawing.Point(222, 242)
        Me.CheckBox26.Size = New System.Drawing.Size(190, 17)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.TabIndex = 24
        Me.CheckBox26.Text = "Option 26"
        '
        'CheckBox27
        '
        Me.CheckBox27.Location = New System.Drawing.Point(222, 265)
        Me.CheckBox27.Size = New System.Drawing.Size(190, 17)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.TabIndex = 25
        Me.CheckBox27.Text = "Option 27"
        '
        'CheckBox30
        '
        Me.CheckBox30.Location = New System.Drawing.Point(222, 288)
        Me.CheckBox30.Size = New System.Drawing.Size(190, 17)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.TabIndex = 26
        Me.CheckBox30.Text = "Option 30"
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(12, 340)
        Me.GroupBox1.Size = New System.Drawing.Size(190, 70)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabIndex = 27
        Me.GroupBox1.Text = "Weather data"
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(10, 20)
        Me.RadioButton1.Size = New System.Drawing.Size(170, 17)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.TabIndex = 28
        Me.RadioButton1.Text = "Web pages"
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(10, 43)
        Me.RadioButton2.Size = New System.Drawing.Size(170, 17)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.TabIndex = 29
        Me.RadioButton2.Text = "GSM"
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(222, 340)
        Me.GroupBox2.Size = New System.Drawing.Size(190, 70)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabIndex = 30
        Me.GroupBox2.Text = "Option 43"
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(10, 20)
        Me.RadioButton3.Size = New System.Drawing.Size(170, 17)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.TabIndex = 31
        Me.RadioButton3.Text = "First"
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(10, 43)
        Me.RadioButton4.Size = New System.Drawing.Size(170, 17)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.TabIndex = 32
        Me.RadioButton4.Text = "Second"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 428)
        Me.Label1.Size = New System.Drawing.Size(190, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "Switch off after"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(222, 425)
        Me.TextBox8.Size = New System.Drawing.Size(60, 20)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.TabIndex = 34
        Me.TextBox8.Text = "1"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 454)
        Me.Label2.Size = New System.Drawing.Size(190, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "Disable notices after"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(222, 451)
        Me.TextBox9.Size = New System.Drawing.Size(60, 20)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.TabIndex = 36
        Me.TextBox9.Text = "1"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 480)
        Me.Label3.Size = New System.Drawing.Size(190, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 37
        Me.Label3.Text = "Option 55"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(222, 477)
        Me.TextBox10.Size = New System.Drawing.Size(60, 20)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.TabIndex = 38
        Me.TextBox10.Text = "30"
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 505)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.CheckBox9)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox12)
        Me.Controls.Add(Me.CheckBox31)
        Me.Controls.Add(Me.CheckBox25)
        Me.Controls.Add(Me.CheckBox20)
        Me.Controls.Add(Me.CheckBox29)
        Me.Controls.Add(Me.CheckBox28)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.CheckBox7)
        Me.Controls.Add(Me.CheckBox8)
        Me.Controls.Add(Me.CheckBox10)
        Me.Controls.Add(Me.CheckBox11)
        Me.Controls.Add(Me.CheckBox13)
        Me.Controls.Add(Me.CheckBox14)
        Me.Controls.Add(Me.CheckBox15)
        Me.Controls.Add(Me.CheckBox16)
        Me.Controls.Add(Me.CheckBox17)
        Me.Controls.Add(Me.CheckBox18)
        Me.Controls.Add(Me.CheckBox19)
        Me.Controls.Add(Me.CheckBox22)
        Me.Controls.Add(Me.CheckBox23)
        Me.Controls.Add(Me.CheckBox24)
        Me.Controls.Add(Me.CheckBox26)
        Me.Controls.Add(Me.CheckBox27)
        Me.Controls.Add(Me.CheckBox30)
        Me.Controls.Add(Me.GroupBox1)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.GroupBox2)
        Me.GroupBox2.Controls.Add(Me.RadioButton3)
        Me.GroupBox2.Controls.Add(Me.RadioButton4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox10)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Form5"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SET"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Private components As System.ComponentModel.IContainer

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

    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
End Class
