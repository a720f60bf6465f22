Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

' The tests share the program's one thread and its state: they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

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
    Private ReadOnly closed As New List(Of Form)
    Public ReadOnly Dir As String = Application.StartupPath

    Public ReadOnly Property Forms As Global.WelvaZa.My.MyProject.MyForms
        Get
            Return Global.WelvaZa.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Starts the program's thread as the application framework does, with Form1 as the main form
    ''' of its message loop; the first run's message and Form2 are answered with code 1606.
    ''' </summary>
    Private Sub Start()
        Dim ready As New ManualResetEvent(False)
        ' At the end, before GDI+ stops, the forms are hidden, so that the runtime stops the thread
        ' while it is idle, and the message boxes closed here are disposed: Mono leaves them to the
        ' finalizer, which would need GDI+.
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() host.Invoke(New MethodInvoker(Sub()
                                                                                              Array.ForEach(Application.OpenForms.Cast(Of Form).ToArray(), Sub(f) f.Hide())
                                                                                              closed.ForEach(Sub(f) f.Dispose())
                                                                                          End Sub))
        IO.File.Delete(IO.Path.Combine(Dir, "Zt.mdb"))
        Reply = Sub(f)
                    If TypeOf f Is Global.WelvaZa.Form2 Then
                        CType(f, Global.WelvaZa.Form2).TextBox1.Text = "1606"
                        CType(f, Global.WelvaZa.Form2).Button1.PerformClick()
                    Else
                        f.Close()
                        closed.Add(f)
                    End If
                End Sub
        Dim t As New Thread(Sub()
                                host = New Control
                                host.CreateControl()
                                Dim tm As New System.Windows.Forms.Timer With {.Interval = 150}
                                AddHandler tm.Tick, AddressOf Answer
                                tm.Start()
                                AddHandler Forms.Form1.Shown, Sub() ready.Set()
                                Application.Run(Forms.Form1)
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        ready.WaitOne()
        Reply = Nothing
    End Sub

    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            If f.Modal AndAlso f.Visible Then
                Seen.Add(f.GetType().Name & ": " & If(TypeOf f Is Global.WelvaZa.Dialog1, CType(f, Global.WelvaZa.Dialog1).RTextBox1.Text, f.Text))
                If Reply IsNot Nothing Then
                    Reply(f)
                Else
                    f.Close()
                    closed.Add(f)
                End If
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

    ''' <summary>Opens the declaration from Form1 as the user does: TIN, year, type, "Створити звіт".</summary>
    Function Open(ByVal tin As String, ByVal yr As Integer, ByVal tp As Integer) As Global.WelvaZa.F0100214
        Forms.Form1.txt00.Text = tin
        Forms.Form1.cmbYR.SelectedItem = yr
        Forms.Form1.cmbTP.SelectedIndex = tp - 1
        Forms.Form1.Button1.PerformClick()
        Return Forms.F0100214
    End Function

    ''' <summary>Closes the declaration without the save prompt, which brings Form1 back.</summary>
    Sub Close(ByVal f As Form)
        Global.WelvaZa.Module1.FieldChanged = False
        If Not f.IsDisposed Then f.Dispose()
    End Sub

    ''' <summary>The rows of a query on one of the program's database files.</summary>
    Function Rows(ByVal file As String, ByVal sql As String) As List(Of Object())
        Rows = New List(Of Object())
        Using c As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(Dir, file))
            c.Open()
            Using r = New Mono.Data.Sqlite.SqliteCommand(sql, c).ExecuteReader()
                While r.Read()
                    Dim v(r.FieldCount - 1) As Object
                    r.GetValues(v)
                    Rows.Add(v)
                End While
            End Using
        End Using
    End Function
End Module
