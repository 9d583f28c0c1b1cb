' Stand-in for the Infragistics.Win control library, which no registry here serves:
' each control is the matching Windows Forms control with only the members the dialogs use.

Public Class Appearance
    Public Property BackColor As Color
End Class

Namespace Misc

    Public Enum GroupBoxBorderStyle
        None
        Flat
    End Enum

    Public Enum GroupBoxViewStyle
        Office2003
    End Enum

    Public Class UltraGroupBox
        Inherits Panel
        Implements ISupportInitialize

        Public Property ViewStyle As GroupBoxViewStyle

        ' Flat draws a single-line border, None none.
        Public Shadows Property BorderStyle As GroupBoxBorderStyle
            Get
                Return If(MyBase.BorderStyle = Windows.Forms.BorderStyle.FixedSingle, GroupBoxBorderStyle.Flat, GroupBoxBorderStyle.None)
            End Get
            Set(value As GroupBoxBorderStyle)
                MyBase.BorderStyle = If(value = GroupBoxBorderStyle.Flat, Windows.Forms.BorderStyle.FixedSingle, Windows.Forms.BorderStyle.None)
            End Set
        End Property

        ' Nothing here waits for the end of initialization.
        Private Sub Initialize() Implements ISupportInitialize.BeginInit, ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class UltraLabel
        Inherits Label

        Public WriteOnly Property Appearance As Appearance
            Set(value As Appearance)
                BackColor = value.BackColor
            End Set
        End Property
    End Class

    Public Class UltraButton
        Inherits Button

        Public WriteOnly Property Appearance As Appearance
            Set(value As Appearance)
                BackColor = value.BackColor
            End Set
        End Property
    End Class

End Namespace

Namespace UltraWinEditors

    Public Class UltraTextEditor
        Inherits TextBox
        Implements ISupportInitialize

        ' Nothing here waits for the end of initialization.
        Private Sub Initialize() Implements ISupportInitialize.BeginInit, ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
