<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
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
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(3, 37)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(108, 28)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "ak47"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(132, 37)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(105, 28)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "AMRBozar"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(3, 71)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(108, 28)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "ARG3"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(132, 71)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(105, 28)
        Me.Button5.TabIndex = 6
        Me.Button5.Text = "Carbine"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(3, 105)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(108, 28)
        Me.Button6.TabIndex = 7
        Me.Button6.Text = "Explosion"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(132, 105)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(105, 28)
        Me.Button7.TabIndex = 8
        Me.Button7.Text = "ExplosionMortar"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(3, 138)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(108, 27)
        Me.Button8.TabIndex = 9
        Me.Button8.Text = "GaussMinigun"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(132, 139)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(105, 28)
        Me.Button9.TabIndex = 10
        Me.Button9.Text = "hammeruse"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(3, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(234, 28)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "Original fire"
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(3, 173)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(108, 28)
        Me.Button10.TabIndex = 12
        Me.Button10.Text = "magnum"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(132, 173)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(105, 28)
        Me.Button11.TabIndex = 13
        Me.Button11.Text = "MGFNMAG"
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(3, 207)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(108, 29)
        Me.Button12.TabIndex = 14
        Me.Button12.Text = "Minigun"
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(132, 207)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(105, 29)
        Me.Button13.TabIndex = 15
        Me.Button13.Text = "ShotgunAuto"
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(3, 241)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(108, 29)
        Me.Button14.TabIndex = 16
        Me.Button14.Text = "ShotgunUSAS"
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(132, 241)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(105, 29)
        Me.Button15.TabIndex = 17
        Me.Button15.Text = "SLR1"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(3, 274)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.Text = "Сейчас выбран:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(109, 274)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 16)
        Me.Label2.Text = "fire"
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(3, 290)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(234, 27)
        Me.Button16.TabIndex = 20
        Me.Button16.Text = "Принять"
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 320)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "Form4"
        Me.Text = "Звуки"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button16 As System.Windows.Forms.Button
End Class
