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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.AnswerBox = New System.Windows.Forms.TextBox()
        Me.ButtonSub = New System.Windows.Forms.Button()
        Me.ButtonDiv = New System.Windows.Forms.Button()
        Me.ButtonAdd = New System.Windows.Forms.Button()
        Me.ButtonTimes = New System.Windows.Forms.Button()
        Me.ButtonSquare = New System.Windows.Forms.Button()
        Me.ButtonRoot = New System.Windows.Forms.Button()
        Me.ButtonEquals = New System.Windows.Forms.Button()
        Me.ButtonC = New System.Windows.Forms.Button()
        Me.ButtonDot = New System.Windows.Forms.Button()
        Me.Button0 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ButtonUnderlayOut = New System.Windows.Forms.Button()
        Me.ButtonUnderlayIn = New System.Windows.Forms.Button()
        Me.LogoPic = New System.Windows.Forms.PictureBox()
        CType(Me.LogoPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AnswerBox
        '
        Me.AnswerBox.BackColor = System.Drawing.Color.White
        Me.AnswerBox.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.AnswerBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswerBox.Location = New System.Drawing.Point(12, 12)
        Me.AnswerBox.Name = "AnswerBox"
        Me.AnswerBox.ReadOnly = True
        Me.AnswerBox.Size = New System.Drawing.Size(406, 40)
        Me.AnswerBox.TabIndex = 48
        Me.AnswerBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ButtonSub
        '
        Me.ButtonSub.BackColor = System.Drawing.Color.White
        Me.ButtonSub.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSub.Location = New System.Drawing.Point(256, 267)
        Me.ButtonSub.Name = "ButtonSub"
        Me.ButtonSub.Size = New System.Drawing.Size(50, 50)
        Me.ButtonSub.TabIndex = 46
        Me.ButtonSub.Text = "-"
        Me.ButtonSub.UseVisualStyleBackColor = False
        '
        'ButtonDiv
        '
        Me.ButtonDiv.BackColor = System.Drawing.Color.White
        Me.ButtonDiv.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDiv.Location = New System.Drawing.Point(200, 267)
        Me.ButtonDiv.Name = "ButtonDiv"
        Me.ButtonDiv.Size = New System.Drawing.Size(50, 50)
        Me.ButtonDiv.TabIndex = 45
        Me.ButtonDiv.Text = "/"
        Me.ButtonDiv.UseVisualStyleBackColor = False
        '
        'ButtonAdd
        '
        Me.ButtonAdd.BackColor = System.Drawing.Color.White
        Me.ButtonAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAdd.Location = New System.Drawing.Point(256, 211)
        Me.ButtonAdd.Name = "ButtonAdd"
        Me.ButtonAdd.Size = New System.Drawing.Size(50, 50)
        Me.ButtonAdd.TabIndex = 44
        Me.ButtonAdd.Text = "+"
        Me.ButtonAdd.UseVisualStyleBackColor = False
        '
        'ButtonTimes
        '
        Me.ButtonTimes.BackColor = System.Drawing.Color.White
        Me.ButtonTimes.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTimes.Location = New System.Drawing.Point(200, 211)
        Me.ButtonTimes.Name = "ButtonTimes"
        Me.ButtonTimes.Size = New System.Drawing.Size(50, 50)
        Me.ButtonTimes.TabIndex = 43
        Me.ButtonTimes.Text = "*"
        Me.ButtonTimes.UseVisualStyleBackColor = False
        '
        'ButtonSquare
        '
        Me.ButtonSquare.BackColor = System.Drawing.Color.White
        Me.ButtonSquare.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSquare.Location = New System.Drawing.Point(124, 79)
        Me.ButtonSquare.Name = "ButtonSquare"
        Me.ButtonSquare.Size = New System.Drawing.Size(50, 50)
        Me.ButtonSquare.TabIndex = 42
        Me.ButtonSquare.Text = "²"
        Me.ButtonSquare.UseVisualStyleBackColor = False
        '
        'ButtonRoot
        '
        Me.ButtonRoot.BackColor = System.Drawing.Color.White
        Me.ButtonRoot.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRoot.Location = New System.Drawing.Point(68, 79)
        Me.ButtonRoot.Name = "ButtonRoot"
        Me.ButtonRoot.Size = New System.Drawing.Size(50, 50)
        Me.ButtonRoot.TabIndex = 41
        Me.ButtonRoot.Text = "√"
        Me.ButtonRoot.UseVisualStyleBackColor = False
        '
        'ButtonEquals
        '
        Me.ButtonEquals.BackColor = System.Drawing.Color.White
        Me.ButtonEquals.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonEquals.Location = New System.Drawing.Point(200, 323)
        Me.ButtonEquals.Name = "ButtonEquals"
        Me.ButtonEquals.Size = New System.Drawing.Size(218, 47)
        Me.ButtonEquals.TabIndex = 40
        Me.ButtonEquals.Text = "="
        Me.ButtonEquals.UseVisualStyleBackColor = False
        '
        'ButtonC
        '
        Me.ButtonC.BackColor = System.Drawing.Color.White
        Me.ButtonC.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonC.Location = New System.Drawing.Point(12, 79)
        Me.ButtonC.Name = "ButtonC"
        Me.ButtonC.Size = New System.Drawing.Size(50, 50)
        Me.ButtonC.TabIndex = 39
        Me.ButtonC.Text = "C"
        Me.ButtonC.UseVisualStyleBackColor = False
        '
        'ButtonDot
        '
        Me.ButtonDot.BackColor = System.Drawing.Color.White
        Me.ButtonDot.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDot.Location = New System.Drawing.Point(124, 323)
        Me.ButtonDot.Name = "ButtonDot"
        Me.ButtonDot.Size = New System.Drawing.Size(50, 50)
        Me.ButtonDot.TabIndex = 38
        Me.ButtonDot.Text = "."
        Me.ButtonDot.UseVisualStyleBackColor = False
        '
        'Button0
        '
        Me.Button0.BackColor = System.Drawing.Color.White
        Me.Button0.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button0.Location = New System.Drawing.Point(12, 323)
        Me.Button0.Name = "Button0"
        Me.Button0.Size = New System.Drawing.Size(106, 50)
        Me.Button0.TabIndex = 37
        Me.Button0.Text = "0"
        Me.Button0.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.White
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(124, 155)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(50, 50)
        Me.Button9.TabIndex = 36
        Me.Button9.Text = "9"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.White
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(68, 155)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(50, 50)
        Me.Button8.TabIndex = 35
        Me.Button8.Text = "8"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.White
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(12, 155)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(50, 50)
        Me.Button7.TabIndex = 34
        Me.Button7.Text = "7"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.White
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(124, 211)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(50, 50)
        Me.Button6.TabIndex = 33
        Me.Button6.Text = "6"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.White
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(68, 211)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(50, 50)
        Me.Button5.TabIndex = 32
        Me.Button5.Text = "5"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(12, 211)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(50, 50)
        Me.Button4.TabIndex = 31
        Me.Button4.Text = "4"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.White
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(124, 267)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(50, 50)
        Me.Button3.TabIndex = 30
        Me.Button3.Text = "3"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(68, 267)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(50, 50)
        Me.Button2.TabIndex = 29
        Me.Button2.Text = "2"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(12, 267)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(50, 50)
        Me.Button1.TabIndex = 28
        Me.Button1.Text = "1"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ButtonUnderlayOut
        '
        Me.ButtonUnderlayOut.BackColor = System.Drawing.Color.White
        Me.ButtonUnderlayOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonUnderlayOut.Location = New System.Drawing.Point(312, 211)
        Me.ButtonUnderlayOut.Name = "ButtonUnderlayOut"
        Me.ButtonUnderlayOut.Size = New System.Drawing.Size(106, 50)
        Me.ButtonUnderlayOut.TabIndex = 49
        Me.ButtonUnderlayOut.Text = "Underlay Dispatched"
        Me.ButtonUnderlayOut.UseVisualStyleBackColor = False
        '
        'ButtonUnderlayIn
        '
        Me.ButtonUnderlayIn.BackColor = System.Drawing.Color.White
        Me.ButtonUnderlayIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonUnderlayIn.Location = New System.Drawing.Point(312, 267)
        Me.ButtonUnderlayIn.Name = "ButtonUnderlayIn"
        Me.ButtonUnderlayIn.Size = New System.Drawing.Size(106, 50)
        Me.ButtonUnderlayIn.TabIndex = 50
        Me.ButtonUnderlayIn.Text = "Underlay Delivered"
        Me.ButtonUnderlayIn.UseVisualStyleBackColor = False
        '
        'LogoPic
        '
        Me.LogoPic.BackColor = System.Drawing.Color.White
        Me.LogoPic.Image = CType(resources.GetObject("LogoPic.Image"), System.Drawing.Image)
        Me.LogoPic.Location = New System.Drawing.Point(200, 79)
        Me.LogoPic.Name = "LogoPic"
        Me.LogoPic.Size = New System.Drawing.Size(218, 126)
        Me.LogoPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LogoPic.TabIndex = 51
        Me.LogoPic.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(430, 382)
        Me.Controls.Add(Me.LogoPic)
        Me.Controls.Add(Me.ButtonUnderlayIn)
        Me.Controls.Add(Me.ButtonUnderlayOut)
        Me.Controls.Add(Me.AnswerBox)
        Me.Controls.Add(Me.ButtonSub)
        Me.Controls.Add(Me.ButtonDiv)
        Me.Controls.Add(Me.ButtonAdd)
        Me.Controls.Add(Me.ButtonTimes)
        Me.Controls.Add(Me.ButtonSquare)
        Me.Controls.Add(Me.ButtonRoot)
        Me.Controls.Add(Me.ButtonEquals)
        Me.Controls.Add(Me.ButtonC)
        Me.Controls.Add(Me.ButtonDot)
        Me.Controls.Add(Me.Button0)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Form1"
        Me.Text = "GardaVan"
        CType(Me.LogoPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AnswerBox As System.Windows.Forms.TextBox
    Friend WithEvents ButtonSub As System.Windows.Forms.Button
    Friend WithEvents ButtonDiv As System.Windows.Forms.Button
    Friend WithEvents ButtonAdd As System.Windows.Forms.Button
    Friend WithEvents ButtonTimes As System.Windows.Forms.Button
    Friend WithEvents ButtonSquare As System.Windows.Forms.Button
    Friend WithEvents ButtonRoot As System.Windows.Forms.Button
    Friend WithEvents ButtonEquals As System.Windows.Forms.Button
    Friend WithEvents ButtonC As System.Windows.Forms.Button
    Friend WithEvents ButtonDot As System.Windows.Forms.Button
    Friend WithEvents Button0 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ButtonUnderlayOut As System.Windows.Forms.Button
    Friend WithEvents ButtonUnderlayIn As System.Windows.Forms.Button
    Friend WithEvents LogoPic As System.Windows.Forms.PictureBox

End Class
