' Holds the form's array and flag fields, builds the designer controls in the constructor, and on
' disposal frees the components container before the base form.
Partial Public Class F0100213
    Inherits System.Windows.Forms.Form

    'Путь Данные
    Dim FileN(6, 3)
    Public inTab(2) As Int32, t(7) As Decimal
    Dim mzpM(12) As Decimal, mpmM(12) As Decimal, flg As Boolean = False
    Dim CR() As Int32 = {9, 7, 5, 6, 13, 12, 6, 8, 9, 4}
    Dim F4(7) As Decimal, MPZ(50, 14)

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are freed only on an explicit Dispose, not during finalization.
            If disposing AndAlso components IsNot Nothing Then components.Dispose()
        Finally
            ' Runs even if freeing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
