<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DMCom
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
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.ComboBoxPorts = New System.Windows.Forms.ComboBox()
        Me.ButtonConnect = New System.Windows.Forms.Button()
        Me.LabelStatus = New System.Windows.Forms.Label()
        Me.ButtonBinary = New System.Windows.Forms.Button()
        Me.ButtonGraph = New System.Windows.Forms.Button()
        Me.ButtonTroubleShooting = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ComboBoxPorts
        '
        Me.ComboBoxPorts.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxPorts.Location = New System.Drawing.Point(12, 12)
        Me.ComboBoxPorts.Name = "ComboBoxPorts"
        Me.ComboBoxPorts.Size = New System.Drawing.Size(160, 21)
        Me.ComboBoxPorts.TabIndex = 0
        '
        'ButtonConnect
        '
        Me.ButtonConnect.Location = New System.Drawing.Point(178, 11)
        Me.ButtonConnect.Name = "ButtonConnect"
        Me.ButtonConnect.Size = New System.Drawing.Size(75, 23)
        Me.ButtonConnect.TabIndex = 1
        Me.ButtonConnect.Text = "connect"
        Me.ButtonConnect.UseVisualStyleBackColor = True
        '
        'LabelStatus
        '
        Me.LabelStatus.AutoSize = True
        Me.LabelStatus.Location = New System.Drawing.Point(12, 41)
        Me.LabelStatus.Name = "LabelStatus"
        Me.LabelStatus.Size = New System.Drawing.Size(0, 13)
        Me.LabelStatus.TabIndex = 2
        '
        'ButtonBinary
        '
        Me.ButtonBinary.Location = New System.Drawing.Point(12, 70)
        Me.ButtonBinary.Name = "ButtonBinary"
        Me.ButtonBinary.Size = New System.Drawing.Size(160, 23)
        Me.ButtonBinary.TabIndex = 3
        Me.ButtonBinary.Text = "Binary communication"
        Me.ButtonBinary.UseVisualStyleBackColor = True
        '
        'ButtonGraph
        '
        Me.ButtonGraph.Location = New System.Drawing.Point(12, 99)
        Me.ButtonGraph.Name = "ButtonGraph"
        Me.ButtonGraph.Size = New System.Drawing.Size(160, 23)
        Me.ButtonGraph.TabIndex = 4
        Me.ButtonGraph.Text = "Graph"
        Me.ButtonGraph.UseVisualStyleBackColor = True
        '
        'ButtonTroubleShooting
        '
        Me.ButtonTroubleShooting.Location = New System.Drawing.Point(12, 128)
        Me.ButtonTroubleShooting.Name = "ButtonTroubleShooting"
        Me.ButtonTroubleShooting.Size = New System.Drawing.Size(160, 23)
        Me.ButtonTroubleShooting.TabIndex = 5
        Me.ButtonTroubleShooting.Text = "Trouble shooting"
        Me.ButtonTroubleShooting.UseVisualStyleBackColor = True
        '
        'DMCom
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(265, 163)
        Me.Controls.Add(Me.ButtonTroubleShooting)
        Me.Controls.Add(Me.ButtonGraph)
        Me.Controls.Add(Me.ButtonBinary)
        Me.Controls.Add(Me.LabelStatus)
        Me.Controls.Add(Me.ButtonConnect)
        Me.Controls.Add(Me.ComboBoxPorts)
        Me.Name = "DMCom"
        Me.Text = "DMCom"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents ComboBoxPorts As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonConnect As System.Windows.Forms.Button
    Friend WithEvents LabelStatus As System.Windows.Forms.Label
    Friend WithEvents ButtonBinary As System.Windows.Forms.Button
    Friend WithEvents ButtonGraph As System.Windows.Forms.Button
    Friend WithEvents ButtonTroubleShooting As System.Windows.Forms.Button

End Class
