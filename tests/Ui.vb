Imports System.Reflection
Imports System.Threading
Imports MySql.Data.MySqlClient
Imports AttendanceRFIDSMS.My

''' <summary>
''' Runs the program's forms on one STA thread with a message loop, answers its message boxes and
''' keeps their text, and resets a database of the tests' own, attendancedb_test, from the schema the
''' program ships, so that the program's attendancedb is left as it was.
''' </summary>
Friend Module Ui
    Public Const TestConnection As String = "SERVER=localhost;USER ID=root;PASSWORD=;DATABASE=attendancedb_test;Convert Zero Datetime=True"
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>The answer given to the next message boxes; Nothing answers OK or Yes.</summary>
    Public Answer As DialogResult? = Nothing
    Private invoker As Control
    Private ReadOnly pending As New Queue(Of Action(Of MyProject.MyForms))

    Private Sub Start()
        ' xunit moves to the test assembly's folder; the stand-ins live where the run started.
        IO.Directory.SetCurrentDirectory(Environment.GetEnvironmentVariable("PWD"))
        Dim ready As New ManualResetEvent(False)
        Dim loopThread As New Thread(
            Sub()
                invoker = New Control()
                invoker.CreateControl()
                Dim handle = invoker.Handle
                Dim closer As New System.Windows.Forms.Timer With {.Interval = 100}
                AddHandler closer.Tick, AddressOf AnswerMessageBoxes
                closer.Start()
                ready.Set()
                System.Windows.Forms.Application.Run()
            End Sub)
        loopThread.SetApartmentState(ApartmentState.STA)
        loopThread.IsBackground = True
        loopThread.Start()
        ready.WaitOne()
    End Sub

    ''' <summary>Queues an action to run on the forms' thread while a dialog that Run opens is showing.</summary>
    Public Sub Later(action As Action(Of MyProject.MyForms))
        SyncLock pending
            pending.Enqueue(action)
        End SyncLock
    End Sub

    Private Sub AnswerMessageBoxes(sender As Object, e As EventArgs)
        Dim action As Action(Of MyProject.MyForms) = Nothing
        SyncLock pending
            If pending.Count > 0 AndAlso System.Windows.Forms.Application.OpenForms.Cast(Of Form)().Any(Function(f) f.Modal) Then action = pending.Dequeue()
        End SyncLock
        If action IsNot Nothing Then invoker.BeginInvoke(action, MyProject.Forms)
        For Each box In System.Windows.Forms.Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
            Dim fields = BindingFlags.NonPublic Or BindingFlags.Instance
            SyncLock Messages
                Messages.Add(CStr(box.GetType().GetField("msgbox_text", fields).GetValue(box)))
            End SyncLock
            Dim buttons = CType(box.GetType().GetField("msgbox_buttons", fields).GetValue(box), MessageBoxButtons)
            box.DialogResult = If(Answer, If(buttons = MessageBoxButtons.YesNo OrElse buttons = MessageBoxButtons.YesNoCancel, DialogResult.Yes, DialogResult.OK))
        Next
    End Sub

    ''' <summary>Runs the action on the forms' thread and returns once it and its message boxes are done.</summary>
    Public Function Run(Of T)(action As Func(Of MyProject.MyForms, T)) As T
        If invoker Is Nothing Then Start()
        Return CType(invoker.Invoke(New Func(Of T)(Function() action(MyProject.Forms))), T)
    End Function

    Public Sub Run(action As Action(Of MyProject.MyForms))
        Run(Function(forms)
                action(forms)
                Return True
            End Function)
    End Sub

    ''' <summary>Lets the forms' timers run for a while.</summary>
    Public Sub Wait(milliseconds As Integer)
        Thread.Sleep(milliseconds)
        Run(Sub(forms) System.Windows.Forms.Application.DoEvents())
    End Sub

    Public Function TakeMessages() As List(Of String)
        SyncLock Messages
            Dim taken = Messages.ToList()
            Messages.Clear()
            Return taken
        End SyncLock
    End Function

    ''' <summary>Closes every form, loads the shipped schema with its seed user into an emptied attendancedb_test and points the program at it.</summary>
    Public Sub ResetProgram()
        Run(Sub(forms)
                For Each open In System.Windows.Forms.Application.OpenForms.Cast(Of Form)().ToList()
                    ' A kiosk's reader port is no component of the form, so it outlives it unless closed.
                    For Each field In open.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).Where(Function(f) f.FieldType.Name = "SerialPort")
                        Dim port As Object = field.GetValue(open)
                        If port IsNot Nothing AndAlso port.IsOpen Then
                            port.Close()
                            ' A closed port's reader thread still waits for one more read: a byte releases it.
                            If port.PortName = "/dev/ttyUSB0" Then IO.File.WriteAllText("reader", " ") : Thread.Sleep(300)
                        End If
                    Next
                    open.Dispose()
                Next
            End Sub)
        Using connection As New MySqlConnection("SERVER=localhost;USER ID=root;PASSWORD=;Convert Zero Datetime=True")
            connection.Open()
            Dim schema = IO.File.ReadAllText(IO.Path.Combine(IO.Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location), "attendancedb.sql"))
            Call New MySqlScript(connection, "DROP DATABASE IF EXISTS attendancedb_test;" & schema.Replace("attendancedb", "attendancedb_test")).Execute()
        End Using
        AttendanceRFIDSMS.Module1.con = TestConnection
        Answer = Nothing
        TakeMessages()
    End Sub

    ''' <summary>Queues typing a file name into the next open or save file dialog and pressing its button.</summary>
    Public Sub AnswerFileDialog(fileName As String)
        Later(Sub(forms)
                  Dim dialog = System.Windows.Forms.Application.OpenForms.Cast(Of Form)().Last(Function(f) f.Modal)
                  Dim all = AllControls(dialog)
                  all.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
                  all.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "Save" OrElse b.Text.Replace("&", "") = "Open").PerformClick()
              End Sub)
    End Sub

    ''' <summary>A control that the form's designer declares Private.</summary>
    Public Function PrivateControl(form As Form, name As String) As Object
        Return form.GetType().GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)
    End Function

    ''' <summary>Presses a key on the form, as the keyboard would with KeyPreview.</summary>
    Public Sub PressKey(form As Form, key As Keys)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, {New KeyEventArgs(key)})
    End Sub

    ''' <summary>Text the stand-ins wrote into a log of the run folder.</summary>
    Public Function StandInLog(name As String) As String
        Using reader As New IO.StreamReader(New IO.FileStream(name, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite))
            Return reader.ReadToEnd()
        End Using
    End Function

    Private Function AllControls(parent As Control) As List(Of Control)
        Dim found As New List(Of Control)
        For Each child As Control In parent.Controls
            found.Add(child)
            found.AddRange(AllControls(child))
        Next
        Return found
    End Function

    Public Sub LogIn(name As String, password As String)
        Run(Sub(forms)
                forms.frm_UserLogin.Show()
                forms.frm_UserLogin.txtUsername.Text = name
                forms.frm_UserLogin.txtPassword.Text = password
                forms.frm_UserLogin.btnLogin.PerformClick()
            End Sub)
    End Sub

    Public Function Query(sql As String) As DataTable
        Dim table As New DataTable
        Using adapter As New MySqlDataAdapter(sql, TestConnection)
            adapter.Fill(table)
        End Using
        Return table
    End Function
End Module
