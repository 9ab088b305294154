Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents currentInsult As System.Windows.Forms.Label
    Friend WithEvents changeTimer As System.Windows.Forms.Timer
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.currentInsult = New System.Windows.Forms.Label
        Me.changeTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'currentInsult
        '
        Me.currentInsult.Location = New System.Drawing.Point(8, 8)
        Me.currentInsult.Name = "currentInsult"
        Me.currentInsult.Size = New System.Drawing.Size(240, 16)
        Me.currentInsult.TabIndex = 0
        '
        'changeTimer
        '
        Me.changeTimer.Enabled = True
        Me.changeTimer.Interval = 5000
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(170, 30)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.currentInsult})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "PirateSpeak"
        Me.ResumeLayout(False)

    End Sub

End Class
