Imports System.Collections.Concurrent
Imports System.Threading
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test on one UI thread, as the program runs, against a fresh copy of the built
''' db1.mdb, and disposes the program's forms afterwards.
''' </summary>
Friend Module Gui
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private uiThread As Thread

    Public ReadOnly Property Forms As Global.dragstore.My.MyProject.MyForms
        Get
            Return Global.dragstore.My.MyProject.Forms
        End Get
    End Property

    Public Sub Run(ByVal body As Action)
        If uiThread Is Nothing Then
            uiThread = New Thread(Sub()
                                      Application.SetUnhandledExceptionMode(UnhandledExceptionMode.ThrowException)
                                      For Each item As Action In work.GetConsumingEnumerable()
                                          item()
                                      Next
                                  End Sub) With {.IsBackground = True}
            uiThread.SetApartmentState(ApartmentState.STA)
            uiThread.Start()
        End If
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim
            work.Add(Sub()
                         Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
                         Try
                             IO.Directory.CreateDirectory(folder)
                             IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "db1.mdb"), IO.Path.Combine(folder, "db1.mdb"))
                             AppDomain.CurrentDomain.SetData("DataDirectory", folder)
                             body()
                         Catch ex As Exception
                             failure = ex
                         Finally
                             ' Mono's NotifyIcon does not join the form's components, so it is disposed here.
                             If Forms.m_Frm_StartUp IsNot Nothing Then Forms.m_Frm_StartUp.NotifyIcon1.Dispose()
                             For Each field As Reflection.FieldInfo In Forms.GetType().GetFields()
                                 Dim form As Form = TryCast(field.GetValue(Forms), Form)
                                 If form IsNot Nothing Then form.Dispose()
                             Next
                             IO.Directory.Delete(folder, True)
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Runs act on the first tick of a new timer, inside the modal window opened next.</summary>
    Public Sub WhenShown(ByVal act As Action)
        Dim timer As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   timer.Dispose()
                                   act()
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>Runs open, presses قبول (or انصراف) on the message box that it shows, and returns its text.</summary>
    Public Function Answer(ByVal open As Action, Optional ByVal cancel As Boolean = False) As String
        Dim text As String = Nothing
        WhenShown(Sub()
                      text = Forms.Frm_Msgbox.Lbl_Msg.Text
                      If cancel Then Forms.Frm_Msgbox.But_2.PerformClick() Else Forms.Frm_Msgbox.But_1.PerformClick()
                  End Sub)
        open()
        Return text
    End Function

    ''' <summary>Shows the login window, as the program starts, and presses ورود.</summary>
    Public Sub SignIn(ByVal user As String, ByVal password As String)
        Forms.Frm_Login.Show()
        Forms.Frm_Login.TextBox1.Text = user
        Forms.Frm_Login.TextBox2.Text = password
        Forms.Frm_Login.Button1.PerformClick()
    End Sub

    Public Function Boxes(ByVal form As Form, ByVal count As Integer) As TextBox()
        Return Enumerable.Range(1, count).Select(Function(i) CType(form.Controls("TextBox" & i), TextBox)).ToArray()
    End Function

    ''' <summary>Opens the form as the menu or toolbar does, types the fields, presses ثبت and closes it; returns the message shown.</summary>
    Public Function Save(ByVal form As Form, ByVal open As Action, ByVal ParamArray fields As String()) As String
        Dim message As String = Nothing
        WhenShown(Sub()
                      Dim targets As TextBox() = Boxes(form, fields.Length)
                      For i As Integer = 0 To fields.Length - 1
                          targets(i).Text = fields(i)
                      Next
                      message = Answer(Sub() CType(form.Controls("Button1"), Button).PerformClick())
                      form.Close()
                  End Sub)
        open()
        Return message
    End Function

    ''' <summary>Reads rows straight from the test's database.</summary>
    Public Function Query(ByVal sql As String) As DataTable
        Dim table As New DataTable
        Using cn As New SqliteConnection("Data Source=" & IO.Path.Combine(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), "db1.mdb"))
            cn.Open()
            Using reader As SqliteDataReader = New SqliteCommand(sql, cn).ExecuteReader()
                table.Load(reader)
            End Using
        End Using
        Return table
    End Function
End Module
