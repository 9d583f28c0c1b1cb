#Region "System namespace imports"

Imports System.Windows.Forms
Imports System.Drawing

#End Region

''' <summary>
''' The OK and Cancel buttons close the dialog through their DialogResult values.
''' </summary>
Public Class AddWordDialog
	Inherits System.Windows.Forms.Form

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

	End Sub 'New

#Region "Instance variables, properties and methods"

	'-----------------------------------------------------------------------------------------------------------------------
	Public ReadOnly Property NewWord() As String
		Get
			' Blank or whitespace-only input yields an empty string.
			Return Me.tbNewWord.Text.Trim()
		End Get
	End Property 'NewWord

#End Region ' #Region "Instance variables, properties and methods"'

End Class 'AddWordDialog
