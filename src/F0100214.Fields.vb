' Declares the form's state fields, builds its controls on construction and releases them on
' disposal.
Partial Public Class F0100214
    Inherits System.Windows.Forms.Form

    Dim FileN(6, 3) As Object
    Private cEN As Decimal = 0
    Public inTab(2) As Integer
    Public t(7) As Decimal
    Private mzpM(12), mpmM(12) As Decimal
    Private flg As Boolean = False
    Private CR() As Integer = {9, 7, 5, 6, 13, 12, 6, 8, 9, 4}
    Private F4(7) As Decimal
    ''' <summary>
    ''' Visual Basic array bounds are inclusive, so this holds 951 rows by 15 columns.
    ''' </summary>
    Private MPZ(950, 14) As Object
    Private Loaded As Boolean = False
    Private MaxRow As Integer = 50

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs even if disposing the components throws, so the base form is still disposed.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
