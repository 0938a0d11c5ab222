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
        Me.Btn_create = New System.Windows.Forms.Button()
        Me.Btn_1_1 = New System.Windows.Forms.Button()
        Me.Btn_1_2 = New System.Windows.Forms.Button()
        Me.Btn_1_3 = New System.Windows.Forms.Button()
        Me.Btn_1_4 = New System.Windows.Forms.Button()
        Me.Btn_1_5 = New System.Windows.Forms.Button()
        Me.Btn_2_1 = New System.Windows.Forms.Button()
        Me.Btn_2_2 = New System.Windows.Forms.Button()
        Me.Btn_2_3 = New System.Windows.Forms.Button()
        Me.Btn_2_4 = New System.Windows.Forms.Button()
        Me.Btn_2_5 = New System.Windows.Forms.Button()
        Me.Btn_3_1 = New System.Windows.Forms.Button()
        Me.Btn_3_2 = New System.Windows.Forms.Button()
        Me.Btn_3_3 = New System.Windows.Forms.Button()
        Me.Btn_3_4 = New System.Windows.Forms.Button()
        Me.Btn_3_5 = New System.Windows.Forms.Button()
        Me.Btn_4_1 = New System.Windows.Forms.Button()
        Me.Btn_4_2 = New System.Windows.Forms.Button()
        Me.Btn_4_3 = New System.Windows.Forms.Button()
        Me.Btn_4_4 = New System.Windows.Forms.Button()
        Me.Btn_4_5 = New System.Windows.Forms.Button()
        Me.Btn_5_1 = New System.Windows.Forms.Button()
        Me.Btn_5_2 = New System.Windows.Forms.Button()
        Me.Btn_5_3 = New System.Windows.Forms.Button()
        Me.Btn_5_4 = New System.Windows.Forms.Button()
        Me.Btn_5_5 = New System.Windows.Forms.Button()
        Me.Btn_reset = New System.Windows.Forms.Button()
        Me.Rdbtn_JPN = New System.Windows.Forms.RadioButton()
        Me.Rdbtn_ENG = New System.Windows.Forms.RadioButton()
        Me.Gbox_Lang = New System.Windows.Forms.GroupBox()
        Me.Rdbtn_CN = New System.Windows.Forms.RadioButton()
        Me.Gbox_Lang.SuspendLayout()
        Me.SuspendLayout()
        '
        'Btn_create
        '
        Me.Btn_create.Location = New System.Drawing.Point(9, 105)
        Me.Btn_create.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_create.Name = "Btn_create"
        Me.Btn_create.Size = New System.Drawing.Size(129, 56)
        Me.Btn_create.TabIndex = 0
        Me.Btn_create.Text = "Create Bingo"
        Me.Btn_create.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.Btn_create.UseVisualStyleBackColor = True
        '
        'Btn_1_1
        '
        Me.Btn_1_1.Location = New System.Drawing.Point(205, 20)
        Me.Btn_1_1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_1_1.Name = "Btn_1_1"
        Me.Btn_1_1.Size = New System.Drawing.Size(86, 80)
        Me.Btn_1_1.TabIndex = 1
        Me.Btn_1_1.Text = "Button1"
        Me.Btn_1_1.UseVisualStyleBackColor = True
        '
        'Btn_1_2
        '
        Me.Btn_1_2.Location = New System.Drawing.Point(296, 20)
        Me.Btn_1_2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_1_2.Name = "Btn_1_2"
        Me.Btn_1_2.Size = New System.Drawing.Size(86, 80)
        Me.Btn_1_2.TabIndex = 2
        Me.Btn_1_2.Text = "Button2"
        Me.Btn_1_2.UseVisualStyleBackColor = True
        '
        'Btn_1_3
        '
        Me.Btn_1_3.Location = New System.Drawing.Point(387, 20)
        Me.Btn_1_3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_1_3.Name = "Btn_1_3"
        Me.Btn_1_3.Size = New System.Drawing.Size(86, 80)
        Me.Btn_1_3.TabIndex = 3
        Me.Btn_1_3.Text = "Button3"
        Me.Btn_1_3.UseVisualStyleBackColor = True
        '
        'Btn_1_4
        '
        Me.Btn_1_4.Location = New System.Drawing.Point(477, 20)
        Me.Btn_1_4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_1_4.Name = "Btn_1_4"
        Me.Btn_1_4.Size = New System.Drawing.Size(86, 80)
        Me.Btn_1_4.TabIndex = 4
        Me.Btn_1_4.Text = "Button4"
        Me.Btn_1_4.UseVisualStyleBackColor = True
        '
        'Btn_1_5
        '
        Me.Btn_1_5.Location = New System.Drawing.Point(568, 20)
        Me.Btn_1_5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_1_5.Name = "Btn_1_5"
        Me.Btn_1_5.Size = New System.Drawing.Size(86, 80)
        Me.Btn_1_5.TabIndex = 5
        Me.Btn_1_5.Text = "Button5"
        Me.Btn_1_5.UseVisualStyleBackColor = True
        '
        'Btn_2_1
        '
        Me.Btn_2_1.Location = New System.Drawing.Point(205, 105)
        Me.Btn_2_1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_2_1.Name = "Btn_2_1"
        Me.Btn_2_1.Size = New System.Drawing.Size(86, 80)
        Me.Btn_2_1.TabIndex = 6
        Me.Btn_2_1.Text = "Button6"
        Me.Btn_2_1.UseVisualStyleBackColor = True
        '
        'Btn_2_2
        '
        Me.Btn_2_2.Location = New System.Drawing.Point(296, 105)
        Me.Btn_2_2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_2_2.Name = "Btn_2_2"
        Me.Btn_2_2.Size = New System.Drawing.Size(86, 80)
        Me.Btn_2_2.TabIndex = 7
        Me.Btn_2_2.Text = "Button7"
        Me.Btn_2_2.UseVisualStyleBackColor = True
        '
        'Btn_2_3
        '
        Me.Btn_2_3.Location = New System.Drawing.Point(387, 105)
        Me.Btn_2_3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_2_3.Name = "Btn_2_3"
        Me.Btn_2_3.Size = New System.Drawing.Size(86, 80)
        Me.Btn_2_3.TabIndex = 8
        Me.Btn_2_3.Text = "Button8"
        Me.Btn_2_3.UseVisualStyleBackColor = True
        '
        'Btn_2_4
        '
        Me.Btn_2_4.Location = New System.Drawing.Point(477, 105)
        Me.Btn_2_4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_2_4.Name = "Btn_2_4"
        Me.Btn_2_4.Size = New System.Drawing.Size(86, 80)
        Me.Btn_2_4.TabIndex = 9
        Me.Btn_2_4.Text = "Button9"
        Me.Btn_2_4.UseVisualStyleBackColor = True
        '
        'Btn_2_5
        '
        Me.Btn_2_5.Location = New System.Drawing.Point(568, 105)
        Me.Btn_2_5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_2_5.Name = "Btn_2_5"
        Me.Btn_2_5.Size = New System.Drawing.Size(86, 80)
        Me.Btn_2_5.TabIndex = 10
        Me.Btn_2_5.Text = "Button10"
        Me.Btn_2_5.UseVisualStyleBackColor = True
        '
        'Btn_3_1
        '
        Me.Btn_3_1.Location = New System.Drawing.Point(205, 190)
        Me.Btn_3_1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_3_1.Name = "Btn_3_1"
        Me.Btn_3_1.Size = New System.Drawing.Size(86, 80)
        Me.Btn_3_1.TabIndex = 11
        Me.Btn_3_1.Text = "Button11"
        Me.Btn_3_1.UseVisualStyleBackColor = True
        '
        'Btn_3_2
        '
        Me.Btn_3_2.Location = New System.Drawing.Point(296, 190)
        Me.Btn_3_2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_3_2.Name = "Btn_3_2"
        Me.Btn_3_2.Size = New System.Drawing.Size(86, 80)
        Me.Btn_3_2.TabIndex = 12
        Me.Btn_3_2.Text = "Button12"
        Me.Btn_3_2.UseVisualStyleBackColor = True
        '
        'Btn_3_3
        '
        Me.Btn_3_3.Location = New System.Drawing.Point(387, 190)
        Me.Btn_3_3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_3_3.Name = "Btn_3_3"
        Me.Btn_3_3.Size = New System.Drawing.Size(86, 80)
        Me.Btn_3_3.TabIndex = 13
        Me.Btn_3_3.Text = "Button13"
        Me.Btn_3_3.UseVisualStyleBackColor = True
        '
        'Btn_3_4
        '
        Me.Btn_3_4.Location = New System.Drawing.Point(477, 190)
        Me.Btn_3_4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_3_4.Name = "Btn_3_4"
        Me.Btn_3_4.Size = New System.Drawing.Size(86, 80)
        Me.Btn_3_4.TabIndex = 14
        Me.Btn_3_4.Text = "Button14"
        Me.Btn_3_4.UseVisualStyleBackColor = True
        '
        'Btn_3_5
        '
        Me.Btn_3_5.Location = New System.Drawing.Point(568, 190)
        Me.Btn_3_5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_3_5.Name = "Btn_3_5"
        Me.Btn_3_5.Size = New System.Drawing.Size(86, 80)
        Me.Btn_3_5.TabIndex = 15
        Me.Btn_3_5.Text = "Button15"
        Me.Btn_3_5.UseVisualStyleBackColor = True
        '
        'Btn_4_1
        '
        Me.Btn_4_1.Location = New System.Drawing.Point(205, 274)
        Me.Btn_4_1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_4_1.Name = "Btn_4_1"
        Me.Btn_4_1.Size = New System.Drawing.Size(86, 80)
        Me.Btn_4_1.TabIndex = 16
        Me.Btn_4_1.Text = "Button16"
        Me.Btn_4_1.UseVisualStyleBackColor = True
        '
        'Btn_4_2
        '
        Me.Btn_4_2.Location = New System.Drawing.Point(296, 274)
        Me.Btn_4_2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_4_2.Name = "Btn_4_2"
        Me.Btn_4_2.Size = New System.Drawing.Size(86, 80)
        Me.Btn_4_2.TabIndex = 17
        Me.Btn_4_2.Text = "Button17"
        Me.Btn_4_2.UseVisualStyleBackColor = True
        '
        'Btn_4_3
        '
        Me.Btn_4_3.Location = New System.Drawing.Point(387, 274)
        Me.Btn_4_3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_4_3.Name = "Btn_4_3"
        Me.Btn_4_3.Size = New System.Drawing.Size(86, 80)
        Me.Btn_4_3.TabIndex = 18
        Me.Btn_4_3.Text = "Button18"
        Me.Btn_4_3.UseVisualStyleBackColor = True
        '
        'Btn_4_4
        '
        Me.Btn_4_4.Location = New System.Drawing.Point(477, 274)
        Me.Btn_4_4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_4_4.Name = "Btn_4_4"
        Me.Btn_4_4.Size = New System.Drawing.Size(86, 80)
        Me.Btn_4_4.TabIndex = 19
        Me.Btn_4_4.Text = "Button19"
        Me.Btn_4_4.UseVisualStyleBackColor = True
        '
        'Btn_4_5
        '
        Me.Btn_4_5.Location = New System.Drawing.Point(568, 274)
        Me.Btn_4_5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_4_5.Name = "Btn_4_5"
        Me.Btn_4_5.Size = New System.Drawing.Size(86, 80)
        Me.Btn_4_5.TabIndex = 20
        Me.Btn_4_5.Text = "Button20"
        Me.Btn_4_5.UseVisualStyleBackColor = True
        '
        'Btn_5_1
        '
        Me.Btn_5_1.Location = New System.Drawing.Point(205, 359)
        Me.Btn_5_1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_5_1.Name = "Btn_5_1"
        Me.Btn_5_1.Size = New System.Drawing.Size(86, 80)
        Me.Btn_5_1.TabIndex = 21
        Me.Btn_5_1.Text = "Button21"
        Me.Btn_5_1.UseVisualStyleBackColor = True
        '
        'Btn_5_2
        '
        Me.Btn_5_2.Location = New System.Drawing.Point(296, 359)
        Me.Btn_5_2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_5_2.Name = "Btn_5_2"
        Me.Btn_5_2.Size = New System.Drawing.Size(86, 80)
        Me.Btn_5_2.TabIndex = 22
        Me.Btn_5_2.Text = "Button22"
        Me.Btn_5_2.UseVisualStyleBackColor = True
        '
        'Btn_5_3
        '
        Me.Btn_5_3.Location = New System.Drawing.Point(387, 359)
        Me.Btn_5_3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_5_3.Name = "Btn_5_3"
        Me.Btn_5_3.Size = New System.Drawing.Size(86, 80)
        Me.Btn_5_3.TabIndex = 23
        Me.Btn_5_3.Text = "Button23"
        Me.Btn_5_3.UseVisualStyleBackColor = True
        '
        'Btn_5_4
        '
        Me.Btn_5_4.Location = New System.Drawing.Point(477, 359)
        Me.Btn_5_4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_5_4.Name = "Btn_5_4"
        Me.Btn_5_4.Size = New System.Drawing.Size(86, 80)
        Me.Btn_5_4.TabIndex = 24
        Me.Btn_5_4.Text = "Button24"
        Me.Btn_5_4.UseVisualStyleBackColor = True
        '
        'Btn_5_5
        '
        Me.Btn_5_5.Location = New System.Drawing.Point(568, 359)
        Me.Btn_5_5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_5_5.Name = "Btn_5_5"
        Me.Btn_5_5.Size = New System.Drawing.Size(86, 80)
        Me.Btn_5_5.TabIndex = 25
        Me.Btn_5_5.Text = "Button25"
        Me.Btn_5_5.UseVisualStyleBackColor = True
        '
        'Btn_reset
        '
        Me.Btn_reset.Location = New System.Drawing.Point(9, 383)
        Me.Btn_reset.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btn_reset.Name = "Btn_reset"
        Me.Btn_reset.Size = New System.Drawing.Size(129, 56)
        Me.Btn_reset.TabIndex = 26
        Me.Btn_reset.Text = "Reset Bingo"
        Me.Btn_reset.UseVisualStyleBackColor = True
        '
        'Rdbtn_JPN
        '
        Me.Rdbtn_JPN.AutoSize = True
        Me.Rdbtn_JPN.Checked = True
        Me.Rdbtn_JPN.Location = New System.Drawing.Point(7, 18)
        Me.Rdbtn_JPN.Name = "Rdbtn_JPN"
        Me.Rdbtn_JPN.Size = New System.Drawing.Size(59, 16)
        Me.Rdbtn_JPN.TabIndex = 27
        Me.Rdbtn_JPN.TabStop = True
        Me.Rdbtn_JPN.Text = "日本語"
        Me.Rdbtn_JPN.UseVisualStyleBackColor = True
        '
        'Rdbtn_ENG
        '
        Me.Rdbtn_ENG.AutoSize = True
        Me.Rdbtn_ENG.Location = New System.Drawing.Point(7, 41)
        Me.Rdbtn_ENG.Name = "Rdbtn_ENG"
        Me.Rdbtn_ENG.Size = New System.Drawing.Size(60, 16)
        Me.Rdbtn_ENG.TabIndex = 28
        Me.Rdbtn_ENG.Text = "English"
        Me.Rdbtn_ENG.UseVisualStyleBackColor = True
        '
        'Gbox_Lang
        '
        Me.Gbox_Lang.Controls.Add(Me.Rdbtn_CN)
        Me.Gbox_Lang.Controls.Add(Me.Rdbtn_JPN)
        Me.Gbox_Lang.Controls.Add(Me.Rdbtn_ENG)
        Me.Gbox_Lang.Location = New System.Drawing.Point(9, 12)
        Me.Gbox_Lang.Name = "Gbox_Lang"
        Me.Gbox_Lang.Size = New System.Drawing.Size(129, 88)
        Me.Gbox_Lang.TabIndex = 29
        Me.Gbox_Lang.TabStop = False
        Me.Gbox_Lang.Text = "Language"
        '
        'Rdbtn_CN
        '
        Me.Rdbtn_CN.AutoSize = True
        Me.Rdbtn_CN.Location = New System.Drawing.Point(7, 63)
        Me.Rdbtn_CN.Name = "Rdbtn_CN"
        Me.Rdbtn_CN.Size = New System.Drawing.Size(47, 16)
        Me.Rdbtn_CN.TabIndex = 29
        Me.Rdbtn_CN.TabStop = True
        Me.Rdbtn_CN.Text = "中文"
        Me.Rdbtn_CN.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(672, 449)
        Me.Controls.Add(Me.Gbox_Lang)
        Me.Controls.Add(Me.Btn_reset)
        Me.Controls.Add(Me.Btn_5_5)
        Me.Controls.Add(Me.Btn_5_4)
        Me.Controls.Add(Me.Btn_5_3)
        Me.Controls.Add(Me.Btn_5_2)
        Me.Controls.Add(Me.Btn_5_1)
        Me.Controls.Add(Me.Btn_4_5)
        Me.Controls.Add(Me.Btn_4_4)
        Me.Controls.Add(Me.Btn_4_3)
        Me.Controls.Add(Me.Btn_4_2)
        Me.Controls.Add(Me.Btn_4_1)
        Me.Controls.Add(Me.Btn_3_5)
        Me.Controls.Add(Me.Btn_3_4)
        Me.Controls.Add(Me.Btn_3_3)
        Me.Controls.Add(Me.Btn_3_2)
        Me.Controls.Add(Me.Btn_3_1)
        Me.Controls.Add(Me.Btn_2_5)
        Me.Controls.Add(Me.Btn_2_4)
        Me.Controls.Add(Me.Btn_2_3)
        Me.Controls.Add(Me.Btn_2_2)
        Me.Controls.Add(Me.Btn_2_1)
        Me.Controls.Add(Me.Btn_1_5)
        Me.Controls.Add(Me.Btn_1_4)
        Me.Controls.Add(Me.Btn_1_3)
        Me.Controls.Add(Me.Btn_1_2)
        Me.Controls.Add(Me.Btn_1_1)
        Me.Controls.Add(Me.Btn_create)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "Form1"
        Me.Text = "The Exit 8 Bingo Machine"
        Me.Gbox_Lang.ResumeLayout(False)
        Me.Gbox_Lang.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Btn_create As Button
    Friend WithEvents Btn_1_1 As Button
    Friend WithEvents Btn_1_2 As Button
    Friend WithEvents Btn_1_3 As Button
    Friend WithEvents Btn_1_4 As Button
    Friend WithEvents Btn_1_5 As Button
    Friend WithEvents Btn_2_1 As Button
    Friend WithEvents Btn_2_2 As Button
    Friend WithEvents Btn_2_3 As Button
    Friend WithEvents Btn_2_4 As Button
    Friend WithEvents Btn_2_5 As Button
    Friend WithEvents Btn_3_1 As Button
    Friend WithEvents Btn_3_2 As Button
    Friend WithEvents Btn_3_3 As Button
    Friend WithEvents Btn_3_4 As Button
    Friend WithEvents Btn_3_5 As Button
    Friend WithEvents Btn_4_1 As Button
    Friend WithEvents Btn_4_2 As Button
    Friend WithEvents Btn_4_3 As Button
    Friend WithEvents Btn_4_4 As Button
    Friend WithEvents Btn_4_5 As Button
    Friend WithEvents Btn_5_1 As Button
    Friend WithEvents Btn_5_2 As Button
    Friend WithEvents Btn_5_3 As Button
    Friend WithEvents Btn_5_4 As Button
    Friend WithEvents Btn_5_5 As Button
    Friend WithEvents Btn_reset As Button
    Friend WithEvents Rdbtn_JPN As RadioButton
    Friend WithEvents Rdbtn_ENG As RadioButton
    Friend WithEvents Gbox_Lang As GroupBox
    Friend WithEvents Rdbtn_CN As RadioButton
End Class
