<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStatus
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStatus))
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblMinerLocation = New System.Windows.Forms.Label()
        Me.lblMinerLocationStatus = New System.Windows.Forms.Label()
        Me.lblMinerStartupShortcut = New System.Windows.Forms.Label()
        Me.lblMinerStartupShortcutStatus = New System.Windows.Forms.Label()
        Me.btnRemove = New System.Windows.Forms.Button()
        Me.cbVisitSite = New System.Windows.Forms.CheckBox()
        Me.lblMinerDesktopShortcutStatus = New System.Windows.Forms.Label()
        Me.lblMinerDesktopShortcut = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(53, 25)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(178, 16)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "Shorte.st Miner Remover"
        '
        'lblMinerLocation
        '
        Me.lblMinerLocation.AutoSize = True
        Me.lblMinerLocation.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinerLocation.Location = New System.Drawing.Point(12, 63)
        Me.lblMinerLocation.Name = "lblMinerLocation"
        Me.lblMinerLocation.Size = New System.Drawing.Size(104, 16)
        Me.lblMinerLocation.TabIndex = 1
        Me.lblMinerLocation.Text = "Miner Location..."
        '
        'lblMinerLocationStatus
        '
        Me.lblMinerLocationStatus.AutoSize = True
        Me.lblMinerLocationStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinerLocationStatus.Location = New System.Drawing.Point(183, 63)
        Me.lblMinerLocationStatus.Name = "lblMinerLocationStatus"
        Me.lblMinerLocationStatus.Size = New System.Drawing.Size(48, 16)
        Me.lblMinerLocationStatus.TabIndex = 2
        Me.lblMinerLocationStatus.Text = "#####"
        '
        'lblMinerStartupShortcut
        '
        Me.lblMinerStartupShortcut.AutoSize = True
        Me.lblMinerStartupShortcut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinerStartupShortcut.Location = New System.Drawing.Point(12, 99)
        Me.lblMinerStartupShortcut.Name = "lblMinerStartupShortcut"
        Me.lblMinerStartupShortcut.Size = New System.Drawing.Size(146, 16)
        Me.lblMinerStartupShortcut.TabIndex = 3
        Me.lblMinerStartupShortcut.Text = "Miner Startup Shortcut..."
        '
        'lblMinerStartupShortcutStatus
        '
        Me.lblMinerStartupShortcutStatus.AutoSize = True
        Me.lblMinerStartupShortcutStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinerStartupShortcutStatus.Location = New System.Drawing.Point(183, 99)
        Me.lblMinerStartupShortcutStatus.Name = "lblMinerStartupShortcutStatus"
        Me.lblMinerStartupShortcutStatus.Size = New System.Drawing.Size(48, 16)
        Me.lblMinerStartupShortcutStatus.TabIndex = 4
        Me.lblMinerStartupShortcutStatus.Text = "#####"
        '
        'btnRemove
        '
        Me.btnRemove.Location = New System.Drawing.Point(12, 211)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(260, 23)
        Me.btnRemove.TabIndex = 5
        Me.btnRemove.Text = "Remove"
        Me.btnRemove.UseVisualStyleBackColor = True
        '
        'cbVisitSite
        '
        Me.cbVisitSite.AutoSize = True
        Me.cbVisitSite.Checked = True
        Me.cbVisitSite.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbVisitSite.Location = New System.Drawing.Point(25, 174)
        Me.cbVisitSite.Name = "cbVisitSite"
        Me.cbVisitSite.Size = New System.Drawing.Size(160, 17)
        Me.cbVisitSite.TabIndex = 6
        Me.cbVisitSite.Text = "Visit website after removing?"
        Me.cbVisitSite.UseVisualStyleBackColor = True
        '
        'lblMinerDesktopShortcutStatus
        '
        Me.lblMinerDesktopShortcutStatus.AutoSize = True
        Me.lblMinerDesktopShortcutStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinerDesktopShortcutStatus.Location = New System.Drawing.Point(183, 132)
        Me.lblMinerDesktopShortcutStatus.Name = "lblMinerDesktopShortcutStatus"
        Me.lblMinerDesktopShortcutStatus.Size = New System.Drawing.Size(48, 16)
        Me.lblMinerDesktopShortcutStatus.TabIndex = 8
        Me.lblMinerDesktopShortcutStatus.Text = "#####"
        '
        'lblMinerDesktopShortcut
        '
        Me.lblMinerDesktopShortcut.AutoSize = True
        Me.lblMinerDesktopShortcut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinerDesktopShortcut.Location = New System.Drawing.Point(12, 132)
        Me.lblMinerDesktopShortcut.Name = "lblMinerDesktopShortcut"
        Me.lblMinerDesktopShortcut.Size = New System.Drawing.Size(155, 16)
        Me.lblMinerDesktopShortcut.TabIndex = 7
        Me.lblMinerDesktopShortcut.Text = "Miner Desktop Shortcut..."
        '
        'frmStatus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(284, 249)
        Me.Controls.Add(Me.lblMinerDesktopShortcutStatus)
        Me.Controls.Add(Me.lblMinerDesktopShortcut)
        Me.Controls.Add(Me.cbVisitSite)
        Me.Controls.Add(Me.btnRemove)
        Me.Controls.Add(Me.lblMinerStartupShortcutStatus)
        Me.Controls.Add(Me.lblMinerStartupShortcut)
        Me.Controls.Add(Me.lblMinerLocationStatus)
        Me.Controls.Add(Me.lblMinerLocation)
        Me.Controls.Add(Me.lblTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmStatus"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SMR: Shorte.st Miner Remover"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblTitle As Label
    Friend WithEvents lblMinerLocation As Label
    Friend WithEvents lblMinerLocationStatus As Label
    Friend WithEvents lblMinerStartupShortcut As Label
    Friend WithEvents lblMinerStartupShortcutStatus As Label
    Friend WithEvents btnRemove As Button
    Friend WithEvents cbVisitSite As CheckBox
    Friend WithEvents lblMinerDesktopShortcutStatus As Label
    Friend WithEvents lblMinerDesktopShortcut As Label
End Class
