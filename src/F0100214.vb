' Declares the controls and fields of a Windows Forms form: text boxes and labels held as
' WithEvents fields, a two-dimensional Object array, and three integer fields. The
' DesignerGenerated attribute marks the class as one the Windows Form Designer manages, so the
' designer may regenerate its control declarations when the form is edited visually.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class F0100214
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets the form's methods handle these controls' events through Handles clauses,
    ''' and assigning a different control to one of these fields moves those handlers to the new
    ''' control.
    ''' </summary>
    Friend WithEvents txt4902 As System.Windows.Forms.TextBox
    Friend WithEvents txt5002 As System.Windows.Forms.TextBox
    Friend WithEvents txt4304 As System.Windows.Forms.TextBox
    Friend WithEvents txt4404 As System.Windows.Forms.TextBox
    Friend WithEvents txt4504 As System.Windows.Forms.TextBox
    Friend WithEvents txt4604 As System.Windows.Forms.TextBox
    Friend WithEvents txt4704 As System.Windows.Forms.TextBox
    Friend WithEvents txt4804 As System.Windows.Forms.TextBox
    Friend WithEvents txt4904 As System.Windows.Forms.TextBox
    Friend WithEvents txt4205 As System.Windows.Forms.TextBox
    Friend WithEvents txt4305 As System.Windows.Forms.TextBox
    Friend WithEvents txt4405 As System.Windows.Forms.TextBox
    Friend WithEvents txt4505 As System.Windows.Forms.TextBox
    Friend WithEvents txt4605 As System.Windows.Forms.TextBox
    Friend WithEvents txt4705 As System.Windows.Forms.TextBox
    Friend WithEvents txt4805 As System.Windows.Forms.TextBox
    Friend WithEvents txt4905 As System.Windows.Forms.TextBox
    Friend WithEvents txt4206 As System.Windows.Forms.TextBox
    Friend WithEvents txt4306 As System.Windows.Forms.TextBox
    Friend WithEvents txt4406 As System.Windows.Forms.TextBox
    Friend WithEvents txt4506 As System.Windows.Forms.TextBox
    Friend WithEvents txt4606 As System.Windows.Forms.TextBox
    Friend WithEvents txt4706 As System.Windows.Forms.TextBox
    Friend WithEvents txt4806 As System.Windows.Forms.TextBox
    Friend WithEvents txt4906 As System.Windows.Forms.TextBox
    Friend WithEvents txt4303 As System.Windows.Forms.TextBox
    Friend WithEvents txt4403 As System.Windows.Forms.TextBox
    Friend WithEvents txt4503 As System.Windows.Forms.TextBox
    Friend WithEvents txt4603 As System.Windows.Forms.TextBox
    Friend WithEvents txt4703 As System.Windows.Forms.TextBox
    Friend WithEvents txt4803 As System.Windows.Forms.TextBox
    Friend WithEvents txt4903 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents txt005 As System.Windows.Forms.TextBox
    Friend WithEvents txt004 As System.Windows.Forms.TextBox
    Friend WithEvents txt99911 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents txt99910 As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents txt99912 As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents tMPZ As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Declared without bounds, so it is Nothing until it is sized with ReDim or assigned an array,
    ''' and indexing it before then throws NullReferenceException. Its Object elements can hold
    ''' values of any type, with value types boxed.
    ''' </summary>
    Private MPZk(,) As Object

    ''' <summary>
    ''' These are class-level fields, so their values last between calls and are shared by every
    ''' method of the form. Each one starts at 0.
    ''' </summary>
    Private N, i, j As Int32
End Class
