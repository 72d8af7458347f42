<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.vBar = New System.Windows.Forms.TrackBar()
        Me.imgBox = New System.Windows.Forms.PictureBox()
        Me.kBar = New System.Windows.Forms.TrackBar()
        Me.vLab = New System.Windows.Forms.Label()
        Me.kLab = New System.Windows.Forms.Label()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        CType(Me.vBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(44, 67)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(118, 41)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "10x10"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(34, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 55)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Scale"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vBar
        '
        Me.vBar.Location = New System.Drawing.Point(12, 524)
        Me.vBar.Maximum = 3
        Me.vBar.Minimum = 1
        Me.vBar.Name = "vBar"
        Me.vBar.Size = New System.Drawing.Size(1880, 45)
        Me.vBar.TabIndex = 5
        Me.vBar.Value = 1
        '
        'imgBox
        '
        Me.imgBox.Location = New System.Drawing.Point(335, 9)
        Me.imgBox.Name = "imgBox"
        Me.imgBox.Size = New System.Drawing.Size(640, 480)
        Me.imgBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBox.TabIndex = 6
        Me.imgBox.TabStop = False
        '
        'kBar
        '
        Me.kBar.Location = New System.Drawing.Point(12, 575)
        Me.kBar.Maximum = 3
        Me.kBar.Minimum = 1
        Me.kBar.Name = "kBar"
        Me.kBar.Size = New System.Drawing.Size(1880, 45)
        Me.kBar.TabIndex = 7
        Me.kBar.Value = 1
        '
        'vLab
        '
        Me.vLab.AutoSize = True
        Me.vLab.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vLab.Location = New System.Drawing.Point(12, 492)
        Me.vLab.Name = "vLab"
        Me.vLab.Size = New System.Drawing.Size(67, 29)
        Me.vLab.TabIndex = 8
        Me.vLab.Text = "V = 1"
        '
        'kLab
        '
        Me.kLab.AutoSize = True
        Me.kLab.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kLab.Location = New System.Drawing.Point(12, 623)
        Me.kLab.Name = "kLab"
        Me.kLab.Size = New System.Drawing.Size(64, 29)
        Me.kLab.TabIndex = 9
        Me.kLab.Text = "k = 1"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(44, 114)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(122, 41)
        Me.RadioButton2.TabIndex = 10
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "20x20"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.Location = New System.Drawing.Point(44, 161)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(122, 41)
        Me.RadioButton3.TabIndex = 11
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "40x40"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton4.Location = New System.Drawing.Point(44, 208)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(158, 41)
        Me.RadioButton4.TabIndex = 12
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "400x400"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1904, 1041)
        Me.Controls.Add(Me.RadioButton4)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.kLab)
        Me.Controls.Add(Me.vLab)
        Me.Controls.Add(Me.kBar)
        Me.Controls.Add(Me.imgBox)
        Me.Controls.Add(Me.vBar)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.RadioButton1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.vBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadioButton1.Checked = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents Label1 As Label
    Friend WithEvents vBar As TrackBar
    Friend WithEvents imgBox As PictureBox
    Friend WithEvents kBar As TrackBar
    Friend WithEvents vLab As Label
    Friend WithEvents kLab As Label
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton3 As RadioButton
    Friend WithEvents RadioButton4 As RadioButton
End Class
