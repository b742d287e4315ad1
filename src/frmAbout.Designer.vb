<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAbout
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAbout))
        Me.gbAbout = New System.Windows.Forms.GroupBox()
        Me.tbAbout = New System.Windows.Forms.TextBox()
        Me.gbDisclaimer = New System.Windows.Forms.GroupBox()
        Me.tbDisclaimer = New System.Windows.Forms.TextBox()
        Me.gbGoodStuff = New System.Windows.Forms.GroupBox()
        Me.linkPelmeTor = New System.Windows.Forms.LinkLabel()
        Me.linkIG = New System.Windows.Forms.LinkLabel()
        Me.linkTwitter = New System.Windows.Forms.LinkLabel()
        Me.linkFB = New System.Windows.Forms.LinkLabel()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.gbAbout.SuspendLayout()
        Me.gbDisclaimer.SuspendLayout()
        Me.gbGoodStuff.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbAbout
        '
        Me.gbAbout.Controls.Add(Me.tbAbout)
        Me.gbAbout.Location = New System.Drawing.Point(12, 12)
        Me.gbAbout.Name = "gbAbout"
        Me.gbAbout.Size = New System.Drawing.Size(260, 64)
        Me.gbAbout.TabIndex = 0
        Me.gbAbout.TabStop = False
        Me.gbAbout.Text = "About SMR"
        '
        'tbAbout
        '
        Me.tbAbout.BackColor = System.Drawing.Color.White
        Me.tbAbout.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbAbout.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.tbAbout.Location = New System.Drawing.Point(6, 19)
        Me.tbAbout.Multiline = True
        Me.tbAbout.Name = "tbAbout"
        Me.tbAbout.ReadOnly = True
        Me.tbAbout.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tbAbout.Size = New System.Drawing.Size(251, 39)
        Me.tbAbout.TabIndex = 55
        Me.tbAbout.Text = resources.GetString("tbAbout.Text")
        '
        'gbDisclaimer
        '
        Me.gbDisclaimer.Controls.Add(Me.tbDisclaimer)
        Me.gbDisclaimer.Location = New System.Drawing.Point(12, 91)
        Me.gbDisclaimer.Name = "gbDisclaimer"
        Me.gbDisclaimer.Size = New System.Drawing.Size(260, 68)
        Me.gbDisclaimer.TabIndex = 1
        Me.gbDisclaimer.TabStop = False
        Me.gbDisclaimer.Text = "Disclaimer"
        '
        'tbDisclaimer
        '
        Me.tbDisclaimer.BackColor = System.Drawing.Color.White
        Me.tbDisclaimer.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbDisclaimer.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.tbDisclaimer.Location = New System.Drawing.Point(6, 16)
        Me.tbDisclaimer.Multiline = True
        Me.tbDisclaimer.Name = "tbDisclaimer"
        Me.tbDisclaimer.ReadOnly = True
        Me.tbDisclaimer.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tbDisclaimer.Size = New System.Drawing.Size(251, 42)
        Me.tbDisclaimer.TabIndex = 56
        Me.tbDisclaimer.Text = resources.GetString("tbDisclaimer.Text")
        '
        'gbGoodStuff
        '
        Me.gbGoodStuff.Controls.Add(Me.linkPelmeTor)
        Me.gbGoodStuff.Controls.Add(Me.linkIG)
        Me.gbGoodStuff.Controls.Add(Me.linkTwitter)
        Me.gbGoodStuff.Controls.Add(Me.linkFB)
        Me.gbGoodStuff.Location = New System.Drawing.Point(12, 174)
        Me.gbGoodStuff.Name = "gbGoodStuff"
        Me.gbGoodStuff.Size = New System.Drawing.Size(260, 102)
        Me.gbGoodStuff.TabIndex = 2
        Me.gbGoodStuff.TabStop = False
        Me.gbGoodStuff.Text = "Good stuff..."
        '
        'linkPelmeTor
        '
        Me.linkPelmeTor.AutoSize = True
        Me.linkPelmeTor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkPelmeTor.Location = New System.Drawing.Point(9, 19)
        Me.linkPelmeTor.Name = "linkPelmeTor"
        Me.linkPelmeTor.Size = New System.Drawing.Size(157, 13)
        Me.linkPelmeTor.TabIndex = 6
        Me.linkPelmeTor.TabStop = True
        Me.linkPelmeTor.Text = "https://www.author-site.example/"
        '
        'linkIG
        '
        Me.linkIG.AutoSize = True
        Me.linkIG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkIG.Location = New System.Drawing.Point(9, 78)
        Me.linkIG.Name = "linkIG"
        Me.linkIG.Size = New System.Drawing.Size(212, 13)
        Me.linkIG.TabIndex = 5
        Me.linkIG.TabStop = True
        Me.linkIG.Text = "https://instagram.com/sample_author"
        '
        'linkTwitter
        '
        Me.linkTwitter.AutoSize = True
        Me.linkTwitter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkTwitter.Location = New System.Drawing.Point(9, 59)
        Me.linkTwitter.Name = "linkTwitter"
        Me.linkTwitter.Size = New System.Drawing.Size(209, 13)
        Me.linkTwitter.TabIndex = 4
        Me.linkTwitter.TabStop = True
        Me.linkTwitter.Text = "https://twitter.com/SampleAuthorOfficial"
        '
        'linkFB
        '
        Me.linkFB.AutoSize = True
        Me.linkFB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkFB.Location = New System.Drawing.Point(9, 39)
        Me.linkFB.Name = "linkFB"
        Me.linkFB.Size = New System.Drawing.Size(150, 13)
        Me.linkFB.TabIndex = 3
        Me.linkFB.TabStop = True
        Me.linkFB.Text = "https://fb.com/sample.author"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(12, 287)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(260, 23)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmAbout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(284, 322)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.gbGoodStuff)
        Me.Controls.Add(Me.gbDisclaimer)
        Me.Controls.Add(Me.gbAbout)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAbout"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SMR: About"
        Me.gbAbout.ResumeLayout(False)
        Me.gbAbout.PerformLayout()
        Me.gbDisclaimer.ResumeLayout(False)
        Me.gbDisclaimer.PerformLayout()
        Me.gbGoodStuff.ResumeLayout(False)
        Me.gbGoodStuff.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gbAbout As GroupBox
    Friend WithEvents tbAbout As TextBox
    Friend WithEvents gbDisclaimer As GroupBox
    Friend WithEvents tbDisclaimer As TextBox
    Friend WithEvents gbGoodStuff As GroupBox
    Friend WithEvents linkFB As LinkLabel
    Friend WithEvents linkIG As LinkLabel
    Friend WithEvents linkTwitter As LinkLabel
    Friend WithEvents linkPelmeTor As LinkLabel
    Friend WithEvents btnClose As Button
End Class
