<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddAutoCorrection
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
    Friend WithEvents btCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tbErrorToBeCorrected As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents ultraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ultraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btOK As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tbCorrection As Infragistics.Win.UltraWinEditors.UltraTextEditor
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.ultraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox
        Me.btCancel = New Infragistics.Win.Misc.UltraButton
        Me.tbErrorToBeCorrected = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.ultraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.ultraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.btOK = New Infragistics.Win.Misc.UltraButton
        Me.tbCorrection = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        CType(Me.ultraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ultraGroupBox1.SuspendLayout()
        CType(Me.tbErrorToBeCorrected, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbCorrection, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ultraGroupBox1
        '
        Me.ultraGroupBox1.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.None
        Me.ultraGroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.btCancel, Me.tbErrorToBeCorrected, Me.ultraLabel1, Me.ultraLabel2, Me.btOK, Me.tbCorrection})
        Me.ultraGroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ultraGroupBox1.Name = "ultraGroupBox1"
        Me.ultraGroupBox1.Size = New System.Drawing.Size(382, 150)
        Me.ultraGroupBox1.TabIndex = 9
        Me.ultraGroupBox1.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2003
        '
        'btCancel
        '
        Appearance1.BackColor = System.Drawing.Color.Transparent
        Me.btCancel.Appearance = Appearance1
        Me.btCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btCancel.Location = New System.Drawing.Point(304, 120)
        Me.btCancel.Name = "btCancel"
        Me.btCancel.TabIndex = 7
        Me.btCancel.Text = "Cancel"
        '
        'tbErrorToBeCorrected
        '
        Me.tbErrorToBeCorrected.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbErrorToBeCorrected.Location = New System.Drawing.Point(8, 40)
        Me.tbErrorToBeCorrected.Name = "tbErrorToBeCorrected"
        Me.tbErrorToBeCorrected.Size = New System.Drawing.Size(366, 21)
        Me.tbErrorToBeCorrected.TabIndex = 6
        '
        'ultraLabel1
        '
        Appearance2.BackColor = System.Drawing.Color.Transparent
        Me.ultraLabel1.Appearance = Appearance2
        Me.ultraLabel1.Location = New System.Drawing.Point(8, 16)
        Me.ultraLabel1.Name = "ultraLabel1"
        Me.ultraLabel1.Size = New System.Drawing.Size(232, 23)
        Me.ultraLabel1.TabIndex = 4
        Me.ultraLabel1.Text = "Enter the error to be corrected:"
        '
        'ultraLabel2
        '
        Appearance3.BackColor = System.Drawing.Color.Transparent
        Me.ultraLabel2.Appearance = Appearance3
        Me.ultraLabel2.Location = New System.Drawing.Point(8, 64)
        Me.ultraLabel2.Name = "ultraLabel2"
        Me.ultraLabel2.Size = New System.Drawing.Size(232, 23)
        Me.ultraLabel2.TabIndex = 5
        Me.ultraLabel2.Text = "Enter the correction:"
        '
        'btOK
        '
        Appearance4.BackColor = System.Drawing.Color.Transparent
        Me.btOK.Appearance = Appearance4
        Me.btOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btOK.Location = New System.Drawing.Point(224, 120)
        Me.btOK.Name = "btOK"
        Me.btOK.TabIndex = 7
        Me.btOK.Text = "OK"
        '
        'tbCorrection
        '
        Me.tbCorrection.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbCorrection.Location = New System.Drawing.Point(8, 88)
        Me.tbCorrection.Name = "tbCorrection"
        Me.tbCorrection.Size = New System.Drawing.Size(366, 21)
        Me.tbCorrection.TabIndex = 6
        '
        'AddAutoCorrection
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(382, 150)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.ultraGroupBox1})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AddAutoCorrection"
        Me.Text = "Add Auto Correction"
        CType(Me.ultraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ultraGroupBox1.ResumeLayout(False)
        CType(Me.tbErrorToBeCorrected, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbCorrection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
