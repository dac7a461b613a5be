''' <summary>
''' Startup form; the app exits only after all forms, including this one, close.
''' </summary>
Public Class Form3
    Private x, y As Integer
    Private statut As Boolean
    Private WithEvents Timer2 As New System.Windows.Forms.Timer


End Class
