<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Binary_dialog
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Button_send_scr1 = New System.Windows.Forms.Button()
        Me.bin01 = New System.Windows.Forms.NumericUpDown()
        Me.bin02 = New System.Windows.Forms.NumericUpDown()
        Me.bin03 = New System.Windows.Forms.NumericUpDown()
        Me.bin04 = New System.Windows.Forms.NumericUpDown()
        Me.bin05 = New System.Windows.Forms.NumericUpDown()
        Me.bin06 = New System.Windows.Forms.NumericUpDown()
        Me.bin07 = New System.Windows.Forms.NumericUpDown()
        Me.bin08 = New System.Windows.Forms.NumericUpDown()
        Me.bin09 = New System.Windows.Forms.NumericUpDown()
        Me.snd1 = New System.Windows.Forms.CheckBox()
        Me.snd2 = New System.Windows.Forms.CheckBox()
        Me.snd3 = New System.Windows.Forms.CheckBox()
        Me.snd4 = New System.Windows.Forms.CheckBox()
        Me.snd5 = New System.Windows.Forms.CheckBox()
        Me.snd6 = New System.Windows.Forms.CheckBox()
        Me.snd7 = New System.Windows.Forms.CheckBox()
        Me.snd8 = New System.Windows.Forms.CheckBox()
        Me.snd9 = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.bin01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bin02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bin03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bin04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bin05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bin06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bin07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bin08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bin09, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(366, 91)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        Me.OK_Button.Visible = False
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Annuler"
        '
        'Button_send_scr1
        '
        Me.Button_send_scr1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_send_scr1.BackColor = System.Drawing.SystemColors.Control
        Me.Button_send_scr1.Location = New System.Drawing.Point(470, 21)
        Me.Button_send_scr1.Name = "Button_send_scr1"
        Me.Button_send_scr1.Size = New System.Drawing.Size(39, 20)
        Me.Button_send_scr1.TabIndex = 4
        Me.Button_send_scr1.Text = "send"
        Me.Button_send_scr1.UseVisualStyleBackColor = False
        '
        'bin01
        '
        Me.bin01.AllowDrop = True
        Me.bin01.Hexadecimal = True
        Me.bin01.Location = New System.Drawing.Point(12, 21)
        Me.bin01.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.bin01.Name = "bin01"
        Me.bin01.Size = New System.Drawing.Size(43, 20)
        Me.bin01.TabIndex = 5
        '
        'bin02
        '
        Me.bin02.AllowDrop = True
        Me.bin02.Hexadecimal = True
        Me.bin02.Location = New System.Drawing.Point(59, 21)
        Me.bin02.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.bin02.Name = "bin02"
        Me.bin02.Size = New System.Drawing.Size(43, 20)
        Me.bin02.TabIndex = 5
        '
        'bin03
        '
        Me.bin03.AllowDrop = True
        Me.bin03.Hexadecimal = True
        Me.bin03.Location = New System.Drawing.Point(108, 21)
        Me.bin03.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.bin03.Name = "bin03"
        Me.bin03.Size = New System.Drawing.Size(43, 20)
        Me.bin03.TabIndex = 5
        '
        'bin04
        '
        Me.bin04.AllowDrop = True
        Me.bin04.Hexadecimal = True
        Me.bin04.Location = New System.Drawing.Point(157, 21)
        Me.bin04.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.bin04.Name = "bin04"
        Me.bin04.Size = New System.Drawing.Size(43, 20)
        Me.bin04.TabIndex = 5
        '
        'bin05
        '
        Me.bin05.AllowDrop = True
        Me.bin05.Hexadecimal = True
        Me.bin05.Location = New System.Drawing.Point(206, 21)
        Me.bin05.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.bin05.Name = "bin05"
        Me.bin05.Size = New System.Drawing.Size(43, 20)
        Me.bin05.TabIndex = 5
        '
        'bin06
        '
        Me.bin06.AllowDrop = True
        Me.bin06.Hexadecimal = True
        Me.bin06.Location = New System.Drawing.Point(255, 21)
        Me.bin06.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.bin06.Name = "bin06"
        Me.bin06.Size = New System.Drawing.Size(43, 20)
        Me.bin06.TabIndex = 5
        '
        'bin07
        '
        Me.bin07.AllowDrop = True
        Me.bin07.Hexadecimal = True
        Me.bin07.Location = New System.Drawing.Point(304, 21)
        Me.bin07.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.bin07.Name = "bin07"
        Me.bin07.Size = New System.Drawing.Size(43, 20)
        Me.bin07.TabIndex = 5
        '
        'bin08
        '
        Me.bin08.AllowDrop = True
        Me.bin08.Hexadecimal = True
        Me.bin08.Location = New System.Drawing.Point(353, 21)
        Me.bin08.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.bin08.Name = "bin08"
        Me.bin08.Size = New System.Drawing.Size(43, 20)
        Me.bin08.TabIndex = 5
        '
        'bin09
        '
        Me.bin09.AllowDrop = True
        Me.bin09.Hexadecimal = True
        Me.bin09.Location = New System.Drawing.Point(399, 21)
        Me.bin09.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.bin09.Name = "bin09"
        Me.bin09.Size = New System.Drawing.Size(43, 20)
        Me.bin09.TabIndex = 5
        '
        'snd1
        '
        Me.snd1.AutoSize = True
        Me.snd1.Checked = True
        Me.snd1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.snd1.Location = New System.Drawing.Point(12, 47)
        Me.snd1.Name = "snd1"
        Me.snd1.Size = New System.Drawing.Size(15, 14)
        Me.snd1.TabIndex = 6
        Me.snd1.UseVisualStyleBackColor = True
        '
        'snd2
        '
        Me.snd2.AutoSize = True
        Me.snd2.Checked = True
        Me.snd2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.snd2.Location = New System.Drawing.Point(59, 47)
        Me.snd2.Name = "snd2"
        Me.snd2.Size = New System.Drawing.Size(15, 14)
        Me.snd2.TabIndex = 6
        Me.snd2.UseVisualStyleBackColor = True
        '
        'snd3
        '
        Me.snd3.AutoSize = True
        Me.snd3.Checked = True
        Me.snd3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.snd3.Location = New System.Drawing.Point(108, 47)
        Me.snd3.Name = "snd3"
        Me.snd3.Size = New System.Drawing.Size(15, 14)
        Me.snd3.TabIndex = 6
        Me.snd3.UseVisualStyleBackColor = True
        '
        'snd4
        '
        Me.snd4.AutoSize = True
        Me.snd4.Checked = True
        Me.snd4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.snd4.Location = New System.Drawing.Point(157, 47)
        Me.snd4.Name = "snd4"
        Me.snd4.Size = New System.Drawing.Size(15, 14)
        Me.snd4.TabIndex = 6
        Me.snd4.UseVisualStyleBackColor = True
        '
        'snd5
        '
        Me.snd5.AutoSize = True
        Me.snd5.Checked = True
        Me.snd5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.snd5.Location = New System.Drawing.Point(206, 47)
        Me.snd5.Name = "snd5"
        Me.snd5.Size = New System.Drawing.Size(15, 14)
        Me.snd5.TabIndex = 6
        Me.snd5.UseVisualStyleBackColor = True
        '
        'snd6
        '
        Me.snd6.AutoSize = True
        Me.snd6.Checked = True
        Me.snd6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.snd6.Location = New System.Drawing.Point(255, 47)
        Me.snd6.Name = "snd6"
        Me.snd6.Size = New System.Drawing.Size(15, 14)
        Me.snd6.TabIndex = 6
        Me.snd6.UseVisualStyleBackColor = True
        '
        'snd7
        '
        Me.snd7.AutoSize = True
        Me.snd7.Checked = True
        Me.snd7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.snd7.Location = New System.Drawing.Point(304, 47)
        Me.snd7.Name = "snd7"
        Me.snd7.Size = New System.Drawing.Size(15, 14)
        Me.snd7.TabIndex = 6
        Me.snd7.UseVisualStyleBackColor = True
        '
        'snd8
        '
        Me.snd8.AutoSize = True
        Me.snd8.Checked = True
        Me.snd8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.snd8.Location = New System.Drawing.Point(353, 47)
        Me.snd8.Name = "snd8"
        Me.snd8.Size = New System.Drawing.Size(15, 14)
        Me.snd8.TabIndex = 6
        Me.snd8.UseVisualStyleBackColor = True
        '
        'snd9
        '
        Me.snd9.AutoSize = True
        Me.snd9.Checked = True
        Me.snd9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.snd9.Location = New System.Drawing.Point(399, 47)
        Me.snd9.Name = "snd9"
        Me.snd9.Size = New System.Drawing.Size(15, 14)
        Me.snd9.TabIndex = 6
        Me.snd9.UseVisualStyleBackColor = True
        '
        'Binary_dialog
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(524, 132)
        Me.Controls.Add(Me.snd9)
        Me.Controls.Add(Me.snd8)
        Me.Controls.Add(Me.snd7)
        Me.Controls.Add(Me.snd6)
        Me.Controls.Add(Me.snd5)
        Me.Controls.Add(Me.snd4)
        Me.Controls.Add(Me.snd3)
        Me.Controls.Add(Me.snd2)
        Me.Controls.Add(Me.snd1)
        Me.Controls.Add(Me.bin09)
        Me.Controls.Add(Me.bin08)
        Me.Controls.Add(Me.bin07)
        Me.Controls.Add(Me.bin06)
        Me.Controls.Add(Me.bin05)
        Me.Controls.Add(Me.bin04)
        Me.Controls.Add(Me.bin03)
        Me.Controls.Add(Me.bin02)
        Me.Controls.Add(Me.bin01)
        Me.Controls.Add(Me.Button_send_scr1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Binary_dialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Binary communication"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.bin01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bin02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bin03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bin04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bin05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bin06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bin07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bin08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bin09, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Button_send_scr1 As System.Windows.Forms.Button
    Friend WithEvents bin01 As System.Windows.Forms.NumericUpDown
    Friend WithEvents bin02 As System.Windows.Forms.NumericUpDown
    Friend WithEvents bin03 As System.Windows.Forms.NumericUpDown
    Friend WithEvents bin04 As System.Windows.Forms.NumericUpDown
    Friend WithEvents bin05 As System.Windows.Forms.NumericUpDown
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents bin06 As System.Windows.Forms.NumericUpDown
    Friend WithEvents bin07 As System.Windows.Forms.NumericUpDown
    Friend WithEvents bin08 As System.Windows.Forms.NumericUpDown
    Friend WithEvents bin09 As System.Windows.Forms.NumericUpDown
    Friend WithEvents snd1 As System.Windows.Forms.CheckBox
    Friend WithEvents snd2 As System.Windows.Forms.CheckBox
    Friend WithEvents snd3 As System.Windows.Forms.CheckBox
    Friend WithEvents snd4 As System.Windows.Forms.CheckBox
    Friend WithEvents snd5 As System.Windows.Forms.CheckBox
    Friend WithEvents snd6 As System.Windows.Forms.CheckBox
    Friend WithEvents snd7 As System.Windows.Forms.CheckBox
    Friend WithEvents snd8 As System.Windows.Forms.CheckBox
    Friend WithEvents snd9 As System.Windows.Forms.CheckBox

End Class
