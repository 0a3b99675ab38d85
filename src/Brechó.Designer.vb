<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Brechó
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Brechó))
        Me.backgroumdBrecho = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        CType(Me.backgroumdBrecho, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'backgroumdBrecho
        '
        Me.backgroumdBrecho.Dock = System.Windows.Forms.DockStyle.Fill
        Me.backgroumdBrecho.Image = My.Resources.Resources.Brecho1
        Me.backgroumdBrecho.Location = New System.Drawing.Point(0, 0)
        Me.backgroumdBrecho.Name = "backgroumdBrecho"
        Me.backgroumdBrecho.Size = New System.Drawing.Size(704, 441)
        Me.backgroumdBrecho.TabIndex = 0
        Me.backgroumdBrecho.TabStop = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(336, 373)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(53, 22)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "InteragirInteragir"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(587, 176)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(53, 22)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "InteragirInteragir"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(29, 176)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(53, 22)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "InteragirInteragir"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Brechó
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(704, 441)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.backgroumdBrecho)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Brechó"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Simulador de Roubador - Brechó"
        CType(Me.backgroumdBrecho, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents backgroumdBrecho As PictureBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
End Class
