<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class startupForm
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(startupForm))
        Me.txtbox = New System.Windows.Forms.TextBox()
        Me.loadTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'txtbox
        '
        Me.txtbox.BackColor = System.Drawing.SystemColors.Control
        Me.txtbox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtbox.Location = New System.Drawing.Point(12, 70)
        Me.txtbox.Multiline = True
        Me.txtbox.Name = "txtbox"
        Me.txtbox.ReadOnly = True
        Me.txtbox.Size = New System.Drawing.Size(593, 57)
        Me.txtbox.TabIndex = 0
        Me.txtbox.TabStop = False
        '
        'loadTimer
        '
        Me.loadTimer.Enabled = True
        Me.loadTimer.Interval = 2000
        '
        'startupForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(615, 199)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtbox)
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(615, 199)
        Me.MinimumSize = New System.Drawing.Size(615, 199)
        Me.Name = "startupForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Seltania's LoL Cooldown Assistant Updater"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtbox As TextBox
    Friend WithEvents loadTimer As Timer
End Class
