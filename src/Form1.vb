' Designer-generated form: the constructor builds controls, Dispose frees the components container
' then the base form, and fields keep the startup directory and a string array.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally makes base disposal run even if freeing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnreset As System.Windows.Forms.Button

    Dim Instpfad As String = System.Environment.CurrentDirectory
    ''' <summary>
    ''' Bounds 0 to 68 give 69 slots.
    ''' </summary>
    Dim bez(68) As String

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
