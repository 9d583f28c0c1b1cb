''' <summary>
''' Exposes the trimmed text of two input controls as a correction and the error it corrects.
''' </summary>
Public Class AddAutoCorrection


    Public ReadOnly Property Correction() As String
        Get
            ' Trimming happens on every read, so callers never see leading or trailing whitespace.
            Return tbCorrection.Text.Trim
        End Get
    End Property

    Public ReadOnly Property ErrorToBeCorrected() As String
        Get
            Return tbErrorToBeCorrected.Text.Trim
        End Get
    End Property

End Class
