Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' The program's forms live on one thread, and their default instances belong to it: the tests run
''' on one such thread with its own message loop (Run). A modal window that the program opens
''' meanwhile is noted in Seen and handed to Reply, which answers it as the user would (the default
''' closes it). The program is started once, as on its first run, before the first test.
''' </summary>
Friend Module UI
    Private host As Control
    Public Reply As Action(Of Form)
    Public ReadOnly Seen As New List(Of String)
    Public ReadOnly Dir As String = Application.StartupPath

    Public ReadOnly Property Forms As Global.WelvaZa.My.MyProject.MyForms
        Get
            Return Global.WelvaZa.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Starts the message loop, then the program.</summary>
    Private Sub Start()
        Dim ready As New ManualResetEvent(False)
        Dim t As New Thread(Sub()
                                host = New Control
                                host.CreateControl()
                                Dim tm As New System.Windows.Forms.Timer With {.Interval = 150}
                                AddHandler tm.Tick, AddressOf Answer
                                tm.Start()
                                ready.Set()
                                Application.Run()
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        ready.WaitOne()
        IO.File.Delete(IO.Path.Combine(Dir, "Zt.mdb"))
        ' The first run: the message to set the tax office, then Form2 with its code.
        Run(Sub()
                Reply = Sub(f)
                            If TypeOf f Is Global.WelvaZa.Form2 Then
                                CType(f, Global.WelvaZa.Form2).TextBox1.Text = "1606"
                                CType(f, Global.WelvaZa.Form2).Button1.PerformClick()
                            Else
                                f.Close()
                            End If
                        End Sub
                Forms.Form1.Show()
                Reply = Nothing
            End Sub)
    End Sub

    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            If f.Modal AndAlso f.Visible Then
                Seen.Add(f.GetType().Name & ": " & If(TypeOf f Is Global.WelvaZa.Dialog1, CType(f, Global.WelvaZa.Dialog1).RTextBox1.Text, f.Text))
                If Reply Is Nothing Then f.Close() Else Reply(f)
            End If
        Next
    End Sub

    ''' <summary>Runs the test's code on the program's thread.</summary>
    Sub Run(ByVal act As Action)
        Dim err As ExceptionDispatchInfo = Nothing
        If host Is Nothing Then Start()
        host.Invoke(New MethodInvoker(Sub()
                                          Try
                                              act()
                                          Catch ex As Exception
                                              err = ExceptionDispatchInfo.Capture(ex)
                                          End Try
                                      End Sub))
        If err IsNot Nothing Then err.Throw()
    End Sub

    ''' <summary>Raises a control's event as the user's action does (OnLostFocus, OnKeyDown...).</summary>
    Sub Raise(ByVal ctl As Control, ByVal onName As String, ByVal args As EventArgs)
        GetType(Control).GetMethod(onName, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctl, New Object() {args})
    End Sub

    ''' <summary>Types text into a field: a key press, the text, then leaving the field.</summary>
    Sub Type(ByVal field As Control, ByVal text As String)
        Raise(field, "OnKeyDown", New KeyEventArgs(Keys.D1))
        field.Text = text
        Raise(field, "OnLostFocus", EventArgs.Empty)
    End Sub
End Module
