''' <summary>
''' Plain window whose only content is one multiline text box filling it.
''' </summary>
Public Class Form1

    Public Sub New()
        MyBase.New()

        'Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

    End Sub

End Class
