<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddWordDialog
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

    Friend WithEvents ultraGroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents ultraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents tbNewWord As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btOK As Infragistics.Win.Misc.UltraButton

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.ultraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox
        Me.ultraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.tbNewWord = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.btCancel = New Infragistics.Win.Misc.UltraButton
        Me.btOK = New Infragistics.Win.Misc.UltraButton
        CType(Me.ultraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ultraGroupBox1.SuspendLayout()
        CType(Me.tbNewWord, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ultraGroupBox1
        '
        Me.ultraGroupBox1.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.Flat
        Me.ultraGroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.ultraLabel1, Me.tbNewWord, Me.btCancel, Me.btOK})
        Me.ultraGroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ultraGroupBox1.Name = "ultraGroupBox1"
        Me.ultraGroupBox1.Size = New System.Drawing.Size(302, 94)
        Me.ultraGroupBox1.TabIndex = 5
        Me.ultraGroupBox1.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2003
        '
        'ultraLabel1
        '
        Appearance14.BackColor = System.Drawing.Color.Transparent
        Me.ultraLabel1.Appearance = Appearance14
        Me.ultraLabel1.Location = New System.Drawing.Point(8, 8)
        Me.ultraLabel1.Name = "ultraLabel1"
        Me.ultraLabel1.Size = New System.Drawing.Size(288, 23)
        Me.ultraLabel1.TabIndex = 3
        Me.ultraLabel1.Text = "Enter the word to add to the user dictionary:"
        '
        'tbNewWord
        '
        Me.tbNewWord.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbNewWord.Location = New System.Drawing.Point(8, 32)
        Me.tbNewWord.Name = "tbNewWord"
        Me.tbNewWord.Size = New System.Drawing.Size(286, 21)
        Me.tbNewWord.TabIndex = 2
        '
        'btCancel
        '
        Appearance16.BackColor = System.Drawing.Color.Transparent
        Me.btCancel.Appearance = Appearance16
        Me.btCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btCancel.Location = New System.Drawing.Point(224, 64)
        Me.btCancel.Name = "btCancel"
        Me.btCancel.TabIndex = 1
        Me.btCancel.Text = "Cancel"
        '
        'btOK
        '
        Appearance15.BackColor = System.Drawing.Color.Transparent
        Me.btOK.Appearance = Appearance15
        Me.btOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btOK.Location = New System.Drawing.Point(144, 64)
        Me.btOK.Name = "btOK"
        Me.btOK.TabIndex = 0
        Me.btOK.Text = "OK"
        '
        'AddWordDialog
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(302, 94)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.ultraGroupBox1})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AddWordDialog"
        Me.Text = "Add Word to User Dictionary"
        CType(Me.ultraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ultraGroupBox1.ResumeLayout(False)
        CType(Me.tbNewWord, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
