' Declares the fields of a Windows Forms form: many text boxes, an open-file dialog, a label,
' three grid text columns and a check box, plus two private state fields. Because the class is
' Partial, these members merge at compile time with every other Partial declaration of F0100213,
' so any layout and handler code in those parts uses these same fields. The DesignerGenerated
' attribute marks the class as designer-maintained, and hand edits to control fields can be
' overwritten when the designer regenerates them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F0100213
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Text box names follow txtNNMM, with NN from 89 to 97 and MM from 01 to 04, except that 97
    ''' has only 01 and 02. Because the fields are WithEvents, assigning a new control to one of
    ''' them moves any Handles-bound handlers to that control.
    ''' </summary>
    Friend WithEvents txt9702 As System.Windows.Forms.TextBox
    Friend WithEvents txt9701 As System.Windows.Forms.TextBox
    Friend WithEvents txt9604 As System.Windows.Forms.TextBox
    Friend WithEvents txt9603 As System.Windows.Forms.TextBox
    Friend WithEvents txt9602 As System.Windows.Forms.TextBox
    Friend WithEvents txt9601 As System.Windows.Forms.TextBox
    Friend WithEvents txt9504 As System.Windows.Forms.TextBox
    Friend WithEvents txt9503 As System.Windows.Forms.TextBox
    Friend WithEvents txt9502 As System.Windows.Forms.TextBox
    Friend WithEvents txt9501 As System.Windows.Forms.TextBox
    Friend WithEvents txt9404 As System.Windows.Forms.TextBox
    Friend WithEvents txt9403 As System.Windows.Forms.TextBox
    Friend WithEvents txt9402 As System.Windows.Forms.TextBox
    Friend WithEvents txt9401 As System.Windows.Forms.TextBox
    Friend WithEvents txt9304 As System.Windows.Forms.TextBox
    Friend WithEvents txt9303 As System.Windows.Forms.TextBox
    Friend WithEvents txt9302 As System.Windows.Forms.TextBox
    Friend WithEvents txt9301 As System.Windows.Forms.TextBox
    Friend WithEvents txt9204 As System.Windows.Forms.TextBox
    Friend WithEvents txt9203 As System.Windows.Forms.TextBox
    Friend WithEvents txt9202 As System.Windows.Forms.TextBox
    Friend WithEvents txt9201 As System.Windows.Forms.TextBox
    Friend WithEvents txt9104 As System.Windows.Forms.TextBox
    Friend WithEvents txt9103 As System.Windows.Forms.TextBox
    Friend WithEvents txt9102 As System.Windows.Forms.TextBox
    Friend WithEvents txt9101 As System.Windows.Forms.TextBox
    Friend WithEvents txt9004 As System.Windows.Forms.TextBox
    Friend WithEvents txt9003 As System.Windows.Forms.TextBox
    Friend WithEvents txt9002 As System.Windows.Forms.TextBox
    Friend WithEvents txt9001 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents txt8904 As System.Windows.Forms.TextBox
    Friend WithEvents txt8903 As System.Windows.Forms.TextBox
    Friend WithEvents txt8902 As System.Windows.Forms.TextBox
    Friend WithEvents txt8901 As System.Windows.Forms.TextBox
    Friend WithEvents OFD1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents tHNUMU As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents chESV As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' A class-level Dim is Private, and this field holds 0 until it is assigned.
    ''' </summary>
    Dim cEN As Decimal

    ''' <summary>
    ''' This two-dimensional array stays Nothing until ReDim or an assignment, so indexing it before
    ''' then throws NullReferenceException. Its Object elements accept values of any type.
    ''' </summary>
    Dim MPZk(,) As Object
End Class
