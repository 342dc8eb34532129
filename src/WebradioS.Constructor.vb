' Partial form whose constructor builds the designer controls and whose disposal releases the
' designer's component container before the base form's own cleanup.
Partial Public Class WebradioS
    Inherits System.Windows.Forms.Form

    Private Path As String = "Test.wav"
    Private Autogrösse As Boolean = False
    Private RadioLinkReader As New System.Windows.Forms.TextBox
    Private ByRenameStartblocker As Boolean = False
    Friend Radioinformation As String = ""
    Private NoInternet As Byte = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose call, and only if the container
            ' was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form is disposed even when releasing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.

End Class
