<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ultraGroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents ultraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lbUserDictionary As System.Windows.Forms.ListBox
    Friend WithEvents btAddWord As Infragistics.Win.Misc.UltraButton
    Friend WithEvents ultraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lbAutoCorrections As System.Windows.Forms.ListBox
    Friend WithEvents btAddAutoCorrection As Infragistics.Win.Misc.UltraButton
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ultraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox
        Me.ultraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.lbUserDictionary = New System.Windows.Forms.ListBox
        Me.btAddWord = New Infragistics.Win.Misc.UltraButton
        Me.ultraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.lbAutoCorrections = New System.Windows.Forms.ListBox
        Me.btAddAutoCorrection = New Infragistics.Win.Misc.UltraButton
        CType(Me.ultraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ultraGroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ultraGroupBox1
        '
        Me.ultraGroupBox1.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.None
        Me.ultraGroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.ultraLabel1, Me.lbUserDictionary, Me.btAddWord, Me.ultraLabel2, Me.lbAutoCorrections, Me.btAddAutoCorrection})
        Me.ultraGroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ultraGroupBox1.Name = "ultraGroupBox1"
        Me.ultraGroupBox1.Size = New System.Drawing.Size(400, 232)
        Me.ultraGroupBox1.TabIndex = 0
        Me.ultraGroupBox1.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2003
        '
        'ultraLabel1
        '
        Me.ultraLabel1.Location = New System.Drawing.Point(8, 8)
        Me.ultraLabel1.Name = "ultraLabel1"
        Me.ultraLabel1.Size = New System.Drawing.Size(184, 23)
        Me.ultraLabel1.TabIndex = 0
        Me.ultraLabel1.Text = "User dictionary"
        '
        'lbUserDictionary
        '
        Me.lbUserDictionary.Location = New System.Drawing.Point(8, 32)
        Me.lbUserDictionary.Name = "lbUserDictionary"
        Me.lbUserDictionary.Size = New System.Drawing.Size(184, 160)
        Me.lbUserDictionary.TabIndex = 1
        '
        'btAddWord
        '
        Me.btAddWord.Location = New System.Drawing.Point(8, 200)
        Me.btAddWord.Name = "btAddWord"
        Me.btAddWord.Size = New System.Drawing.Size(184, 23)
        Me.btAddWord.TabIndex = 2
        Me.btAddWord.Text = "Add Word..."
        '
        'ultraLabel2
        '
        Me.ultraLabel2.Location = New System.Drawing.Point(208, 8)
        Me.ultraLabel2.Name = "ultraLabel2"
        Me.ultraLabel2.Size = New System.Drawing.Size(184, 23)
        Me.ultraLabel2.TabIndex = 3
        Me.ultraLabel2.Text = "Auto corrections"
        '
        'lbAutoCorrections
        '
        Me.lbAutoCorrections.Location = New System.Drawing.Point(208, 32)
        Me.lbAutoCorrections.Name = "lbAutoCorrections"
        Me.lbAutoCorrections.Size = New System.Drawing.Size(184, 160)
        Me.lbAutoCorrections.TabIndex = 4
        '
        'btAddAutoCorrection
        '
        Me.btAddAutoCorrection.Location = New System.Drawing.Point(208, 200)
        Me.btAddAutoCorrection.Name = "btAddAutoCorrection"
        Me.btAddAutoCorrection.Size = New System.Drawing.Size(184, 23)
        Me.btAddAutoCorrection.TabIndex = 5
        Me.btAddAutoCorrection.Text = "Add Auto Correction..."
        '
        'MainForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(400, 232)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.ultraGroupBox1})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.Text = "Simple Spell Checking"
        CType(Me.ultraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ultraGroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
