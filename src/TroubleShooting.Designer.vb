<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TroubleShooting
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
        Me.components = New System.ComponentModel.Container()
        Dim Label6 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TroubleShooting))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.TextBoxPortsList = New System.Windows.Forms.TextBox()
        Me.ButtonDriverInstall = New System.Windows.Forms.Button()
        Me.ButtonUpdatePortsList = New System.Windows.Forms.Button()
        Me.ButtonDevManager = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LabelPathInstalled = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.LabelLocalPath = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(13, 73)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(176, 13)
        Label6.TabIndex = 0
        Label6.Text = "4. Verify COM port can recieve data"
        Label6.Visible = False
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBoxPortsList)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ButtonDriverInstall)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ButtonUpdatePortsList)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ButtonDevManager)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.LabelLocalPath)
        Me.SplitContainer1.Panel1.Controls.Add(Me.LabelPathInstalled)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label11)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label10)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label9)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label8)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label7)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label5)
        Me.SplitContainer1.Panel2.Controls.Add(Label6)
        Me.SplitContainer1.Size = New System.Drawing.Size(534, 419)
        Me.SplitContainer1.SplitterDistance = 367
        Me.SplitContainer1.TabIndex = 0
        '
        'TextBoxPortsList
        '
        Me.TextBoxPortsList.Location = New System.Drawing.Point(201, 54)
        Me.TextBoxPortsList.Multiline = True
        Me.TextBoxPortsList.Name = "TextBoxPortsList"
        Me.TextBoxPortsList.Size = New System.Drawing.Size(100, 81)
        Me.TextBoxPortsList.TabIndex = 2
        '
        'ButtonDriverInstall
        '
        Me.ButtonDriverInstall.Location = New System.Drawing.Point(15, 112)
        Me.ButtonDriverInstall.Name = "ButtonDriverInstall"
        Me.ButtonDriverInstall.Size = New System.Drawing.Size(160, 23)
        Me.ButtonDriverInstall.TabIndex = 1
        Me.ButtonDriverInstall.Text = "USB Driver installation"
        Me.ButtonDriverInstall.UseVisualStyleBackColor = True
        '
        'ButtonUpdatePortsList
        '
        Me.ButtonUpdatePortsList.Location = New System.Drawing.Point(15, 54)
        Me.ButtonUpdatePortsList.Name = "ButtonUpdatePortsList"
        Me.ButtonUpdatePortsList.Size = New System.Drawing.Size(160, 23)
        Me.ButtonUpdatePortsList.TabIndex = 1
        Me.ButtonUpdatePortsList.Text = "Update serial ports list"
        Me.ToolTip1.SetToolTip(Me.ButtonUpdatePortsList, "Check if you can make the port appear when you plug the cable")
        Me.ButtonUpdatePortsList.UseVisualStyleBackColor = True
        '
        'ButtonDevManager
        '
        Me.ButtonDevManager.Location = New System.Drawing.Point(15, 83)
        Me.ButtonDevManager.Name = "ButtonDevManager"
        Me.ButtonDevManager.Size = New System.Drawing.Size(160, 23)
        Me.ButtonDevManager.TabIndex = 1
        Me.ButtonDevManager.Text = "Windows Device manager"
        Me.ButtonDevManager.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 33)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(145, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Verify COM port configuration"
        '
        'LabelPathInstalled
        '
        Me.LabelPathInstalled.AutoSize = True
        Me.LabelPathInstalled.Location = New System.Drawing.Point(7, 307)
        Me.LabelPathInstalled.Name = "LabelPathInstalled"
        Me.LabelPathInstalled.Size = New System.Drawing.Size(16, 13)
        Me.LabelPathInstalled.TabIndex = 0
        Me.LabelPathInstalled.Text = "c:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(7, 285)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(32, 13)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Path:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(29, 251)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(456, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "The red LED should flash when switching ON the board (when the board send it's id" & _
            "entification)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(29, 229)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(284, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "and the red LED when the board answer to the command?"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(3, 204)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(459, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "If available, do you see the green LED on the serial adaptor flashing when sendin" & _
            "g a command?"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(3, 182)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(295, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Is the serial cable connected to the board and the computer?"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 160)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(376, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Is the board connected to external power supply (between V+logic and GND)?"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(229, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Communication from computer to adapter cable"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(450, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "2. Verify COM port can be open: manually select port from pull-down menu, click o" & _
            "n ""connect"""
        Me.Label4.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 43)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(164, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "3. Verify COM port can send data"
        Me.Label5.Visible = False
        '
        'LabelLocalPath
        '
        Me.LabelLocalPath.AutoSize = True
        Me.LabelLocalPath.Location = New System.Drawing.Point(7, 329)
        Me.LabelLocalPath.Name = "LabelLocalPath"
        Me.LabelLocalPath.Size = New System.Drawing.Size(16, 13)
        Me.LabelLocalPath.TabIndex = 0
        Me.LabelLocalPath.Text = "c:"
        '
        'TroubleShooting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(534, 419)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "TroubleShooting"
        Me.Text = "Trouble shooting"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonDevManager As System.Windows.Forms.Button
    Friend WithEvents ButtonDriverInstall As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPortsList As System.Windows.Forms.TextBox
    Friend WithEvents ButtonUpdatePortsList As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LabelPathInstalled As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LabelLocalPath As System.Windows.Forms.Label
End Class
