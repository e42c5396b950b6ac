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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Cat1Val1 = New System.Windows.Forms.Button()
        Me.Cat1Val2 = New System.Windows.Forms.Button()
        Me.Cat1Val3 = New System.Windows.Forms.Button()
        Me.Cat1Val4 = New System.Windows.Forms.Button()
        Me.Cat2Val1 = New System.Windows.Forms.Button()
        Me.Cat2Val2 = New System.Windows.Forms.Button()
        Me.Cat2Val3 = New System.Windows.Forms.Button()
        Me.Cat2Val4 = New System.Windows.Forms.Button()
        Me.Cat3Val1 = New System.Windows.Forms.Button()
        Me.Cat3Val2 = New System.Windows.Forms.Button()
        Me.Cat3Val3 = New System.Windows.Forms.Button()
        Me.Cat3Val4 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ProceedToFinal = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(232, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Sports"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(39, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Yu-Gi-Oh!"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(420, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Stuff"
        '
        'Cat1Val1
        '
        Me.Cat1Val1.Location = New System.Drawing.Point(26, 50)
        Me.Cat1Val1.Name = "Cat1Val1"
        Me.Cat1Val1.Size = New System.Drawing.Size(66, 35)
        Me.Cat1Val1.TabIndex = 3
        Me.Cat1Val1.Text = "100"
        Me.Cat1Val1.UseVisualStyleBackColor = True
        '
        'Cat1Val2
        '
        Me.Cat1Val2.Location = New System.Drawing.Point(26, 131)
        Me.Cat1Val2.Name = "Cat1Val2"
        Me.Cat1Val2.Size = New System.Drawing.Size(66, 37)
        Me.Cat1Val2.TabIndex = 4
        Me.Cat1Val2.Text = "200"
        Me.Cat1Val2.UseVisualStyleBackColor = True
        '
        'Cat1Val3
        '
        Me.Cat1Val3.Location = New System.Drawing.Point(26, 222)
        Me.Cat1Val3.Name = "Cat1Val3"
        Me.Cat1Val3.Size = New System.Drawing.Size(66, 39)
        Me.Cat1Val3.TabIndex = 5
        Me.Cat1Val3.Text = "300"
        Me.Cat1Val3.UseVisualStyleBackColor = True
        '
        'Cat1Val4
        '
        Me.Cat1Val4.Location = New System.Drawing.Point(26, 320)
        Me.Cat1Val4.Name = "Cat1Val4"
        Me.Cat1Val4.Size = New System.Drawing.Size(66, 36)
        Me.Cat1Val4.TabIndex = 6
        Me.Cat1Val4.Text = "400"
        Me.Cat1Val4.UseVisualStyleBackColor = True
        '
        'Cat2Val1
        '
        Me.Cat2Val1.Location = New System.Drawing.Point(218, 50)
        Me.Cat2Val1.Name = "Cat2Val1"
        Me.Cat2Val1.Size = New System.Drawing.Size(65, 35)
        Me.Cat2Val1.TabIndex = 7
        Me.Cat2Val1.Text = "100"
        Me.Cat2Val1.UseVisualStyleBackColor = True
        '
        'Cat2Val2
        '
        Me.Cat2Val2.Location = New System.Drawing.Point(217, 131)
        Me.Cat2Val2.Name = "Cat2Val2"
        Me.Cat2Val2.Size = New System.Drawing.Size(66, 37)
        Me.Cat2Val2.TabIndex = 8
        Me.Cat2Val2.Text = "200"
        Me.Cat2Val2.UseVisualStyleBackColor = True
        '
        'Cat2Val3
        '
        Me.Cat2Val3.Location = New System.Drawing.Point(217, 222)
        Me.Cat2Val3.Name = "Cat2Val3"
        Me.Cat2Val3.Size = New System.Drawing.Size(66, 39)
        Me.Cat2Val3.TabIndex = 9
        Me.Cat2Val3.Text = "300"
        Me.Cat2Val3.UseVisualStyleBackColor = True
        '
        'Cat2Val4
        '
        Me.Cat2Val4.Location = New System.Drawing.Point(217, 320)
        Me.Cat2Val4.Name = "Cat2Val4"
        Me.Cat2Val4.Size = New System.Drawing.Size(66, 36)
        Me.Cat2Val4.TabIndex = 10
        Me.Cat2Val4.Text = "400"
        Me.Cat2Val4.UseVisualStyleBackColor = True
        '
        'Cat3Val1
        '
        Me.Cat3Val1.Location = New System.Drawing.Point(403, 50)
        Me.Cat3Val1.Name = "Cat3Val1"
        Me.Cat3Val1.Size = New System.Drawing.Size(65, 35)
        Me.Cat3Val1.TabIndex = 11
        Me.Cat3Val1.Text = "100"
        Me.Cat3Val1.UseVisualStyleBackColor = True
        '
        'Cat3Val2
        '
        Me.Cat3Val2.Location = New System.Drawing.Point(403, 131)
        Me.Cat3Val2.Name = "Cat3Val2"
        Me.Cat3Val2.Size = New System.Drawing.Size(66, 37)
        Me.Cat3Val2.TabIndex = 12
        Me.Cat3Val2.Text = "200"
        Me.Cat3Val2.UseVisualStyleBackColor = True
        '
        'Cat3Val3
        '
        Me.Cat3Val3.Location = New System.Drawing.Point(403, 222)
        Me.Cat3Val3.Name = "Cat3Val3"
        Me.Cat3Val3.Size = New System.Drawing.Size(66, 39)
        Me.Cat3Val3.TabIndex = 13
        Me.Cat3Val3.Text = "300"
        Me.Cat3Val3.UseVisualStyleBackColor = True
        '
        'Cat3Val4
        '
        Me.Cat3Val4.Location = New System.Drawing.Point(403, 320)
        Me.Cat3Val4.Name = "Cat3Val4"
        Me.Cat3Val4.Size = New System.Drawing.Size(66, 36)
        Me.Cat3Val4.TabIndex = 14
        Me.Cat3Val4.Text = "400"
        Me.Cat3Val4.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(400, 418)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(96, 24)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = "Quit Game"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(523, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(53, 45)
        Me.GroupBox1.TabIndex = 16
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Score"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(19, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(10, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "-"
        '
        'ProceedToFinal
        '
        Me.ProceedToFinal.Enabled = False
        Me.ProceedToFinal.Location = New System.Drawing.Point(53, 418)
        Me.ProceedToFinal.Name = "ProceedToFinal"
        Me.ProceedToFinal.Size = New System.Drawing.Size(151, 23)
        Me.ProceedToFinal.TabIndex = 17
        Me.ProceedToFinal.Text = "Proceed To Final Jeopardy"
        Me.ProceedToFinal.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 462)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(241, 13)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Welcome! To begin playing, click the start button."
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Cat3Val4)
        Me.GroupBox2.Controls.Add(Me.Cat3Val3)
        Me.GroupBox2.Controls.Add(Me.Cat3Val2)
        Me.GroupBox2.Controls.Add(Me.Cat3Val1)
        Me.GroupBox2.Controls.Add(Me.Cat2Val4)
        Me.GroupBox2.Controls.Add(Me.Cat2Val3)
        Me.GroupBox2.Controls.Add(Me.Cat2Val2)
        Me.GroupBox2.Controls.Add(Me.Cat2Val1)
        Me.GroupBox2.Controls.Add(Me.Cat1Val4)
        Me.GroupBox2.Controls.Add(Me.Cat1Val3)
        Me.GroupBox2.Controls.Add(Me.Cat1Val2)
        Me.GroupBox2.Controls.Add(Me.Cat1Val1)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Enabled = False
        Me.GroupBox2.Location = New System.Drawing.Point(27, 28)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(480, 359)
        Me.GroupBox2.TabIndex = 19
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Available Questions"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(245, 418)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(90, 24)
        Me.Button2.TabIndex = 20
        Me.Button2.Text = "App Info..."
        Me.Button2.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Enabled = False
        Me.LinkLabel1.Location = New System.Drawing.Point(516, 462)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(60, 13)
        Me.LinkLabel1.TabIndex = 21
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "New Game"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(397, 462)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(32, 13)
        Me.LinkLabel2.TabIndex = 22
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Start!"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(588, 484)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ProceedToFinal)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "C&B Jeopardy - Main Board"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Cat1Val1 As System.Windows.Forms.Button
    Friend WithEvents Cat1Val2 As System.Windows.Forms.Button
    Friend WithEvents Cat1Val3 As System.Windows.Forms.Button
    Friend WithEvents Cat1Val4 As System.Windows.Forms.Button
    Friend WithEvents Cat2Val1 As System.Windows.Forms.Button
    Friend WithEvents Cat2Val2 As System.Windows.Forms.Button
    Friend WithEvents Cat2Val3 As System.Windows.Forms.Button
    Friend WithEvents Cat2Val4 As System.Windows.Forms.Button
    Friend WithEvents Cat3Val1 As System.Windows.Forms.Button
    Friend WithEvents Cat3Val2 As System.Windows.Forms.Button
    Friend WithEvents Cat3Val3 As System.Windows.Forms.Button
    Friend WithEvents Cat3Val4 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ProceedToFinal As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel

End Class
