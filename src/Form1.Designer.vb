<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.lblGuide = New System.Windows.Forms.Label
        Me.lblDriver = New System.Windows.Forms.Label
        Me.lblManual = New System.Windows.Forms.Label
        Me.lblExit = New System.Windows.Forms.Label
        Me.lnkClick = New System.Windows.Forms.LinkLabel
        Me.SuspendLayout()
        '
        'lblGuide
        '
        Me.lblGuide.AutoSize = True
        Me.lblGuide.BackColor = System.Drawing.Color.Transparent
        Me.lblGuide.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblGuide.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblGuide.Location = New System.Drawing.Point(386, 251)
        Me.lblGuide.Name = "lblGuide"
        Me.lblGuide.Size = New System.Drawing.Size(184, 22)
        Me.lblGuide.TabIndex = 0
        Me.lblGuide.Text = "Quick install Guide"
        Me.lblGuide.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDriver
        '
        Me.lblDriver.AutoSize = True
        Me.lblDriver.BackColor = System.Drawing.Color.Transparent
        Me.lblDriver.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblDriver.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblDriver.Location = New System.Drawing.Point(165, 288)
        Me.lblDriver.Name = "lblDriver"
        Me.lblDriver.Size = New System.Drawing.Size(405, 22)
        Me.lblDriver.TabIndex = 1
        Me.lblDriver.Text = "Install Driver for Cardbus Wireless Adapter"
        Me.lblDriver.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblManual
        '
        Me.lblManual.AutoSize = True
        Me.lblManual.BackColor = System.Drawing.Color.Transparent
        Me.lblManual.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblManual.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblManual.Location = New System.Drawing.Point(251, 325)
        Me.lblManual.Name = "lblManual"
        Me.lblManual.Size = New System.Drawing.Size(319, 22)
        Me.lblManual.TabIndex = 2
        Me.lblManual.Text = "User Manual for Wireless Adapter"
        Me.lblManual.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblExit
        '
        Me.lblExit.AutoSize = True
        Me.lblExit.BackColor = System.Drawing.Color.Transparent
        Me.lblExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblExit.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblExit.Location = New System.Drawing.Point(525, 362)
        Me.lblExit.Name = "lblExit"
        Me.lblExit.Size = New System.Drawing.Size(45, 22)
        Me.lblExit.TabIndex = 3
        Me.lblExit.Text = "Exit"
        Me.lblExit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lnkClick
        '
        Me.lnkClick.AutoSize = True
        Me.lnkClick.BackColor = System.Drawing.Color.Transparent
        Me.lnkClick.Location = New System.Drawing.Point(12, 431)
        Me.lnkClick.Name = "lnkClick"
        Me.lnkClick.Size = New System.Drawing.Size(160, 13)
        Me.lnkClick.TabIndex = 4
        Me.lnkClick.TabStop = True
        Me.lnkClick.Text = "http://www.galmebex.example/"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(632, 453)
        Me.Controls.Add(Me.lnkClick)
        Me.Controls.Add(Me.lblExit)
        Me.Controls.Add(Me.lblManual)
        Me.Controls.Add(Me.lblDriver)
        Me.Controls.Add(Me.lblGuide)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " Galmebex Wireless"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblGuide As System.Windows.Forms.Label
    Friend WithEvents lblDriver As System.Windows.Forms.Label
    Friend WithEvents lblManual As System.Windows.Forms.Label
    Friend WithEvents lblExit As System.Windows.Forms.Label
    Friend WithEvents lnkClick As System.Windows.Forms.LinkLabel

End Class
