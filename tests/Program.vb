Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs MelriTra as its Sub Main does, on a thread of its own, with the logger's disk plugged in
''' as drive /D (a link to a copy of stubs/DalroTia2) unless told otherwise, and works its windows
''' as a user does.
''' </summary>
Friend Class Program
    Implements IDisposable

    Public Const DriveLink As String = "/D"
    Public Shared ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "melritra-tests")
    Public ReadOnly Drive As String = IO.Path.Combine(Folder, "drive", "DalroTia2")
    Public ReadOnly Main As frmVWbrick
    Private ReadOnly ui As New Thread(AddressOf ModMain.Main)

    ''' <param name="plugIn">False starts the program with no logger plugged in.</param>
    ''' <param name="prepare">Changes the logger's disk before the program starts.</param>
    Public Sub New(Optional ByVal plugIn As Boolean = True, Optional ByVal prepare As Action(Of String) = Nothing)
        If IO.Directory.Exists(Folder) Then IO.Directory.Delete(Folder, True)
        IO.Directory.CreateDirectory(Drive)
        Unplug()
        If plugIn Then
            For Each file As String In IO.Directory.GetFiles(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DalroTia2"))
                IO.File.Copy(file, IO.Path.Combine(Drive, IO.Path.GetFileName(file)))
            Next
            If prepare IsNot Nothing Then prepare(Drive)
            Process.Start("ln", "-s " & Drive & " " & DriveLink).WaitForExit()
        End If
        Environment.SetEnvironmentVariable("Temp", Folder)
        ui.SetApartmentState(ApartmentState.STA)
        ui.IsBackground = True
        ui.Start()
        Main = OpenForm(Of frmVWbrick)()
    End Sub

    Public Shared Function OpenForm(Of T As Form)() As T
        Dim form As T = WaitFor(Function() Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible))
        Settle(form)
        Return form
    End Function

    ''' <summary>Waits until the program has done what it was doing, such as a form's Load.</summary>
    Public Shared Sub Settle(ByVal control As Control)
        control.Invoke(New Action(Sub()
                                  End Sub))
    End Sub

    Public Shared Function WaitFor(Of T)(ByVal found As Func(Of T)) As T
        Dim until As Date = Now.AddSeconds(10)
        Do
            Dim value As T = found()
            If value IsNot Nothing AndAlso Not value.Equals(False) Then Return value
            If Now > until Then Throw New TimeoutException("Waited in vain.")
            Thread.Sleep(50)
        Loop
    End Function

    ''' <summary>Clicks a control without waiting, since a click may open a modal message box.</summary>
    Public Shared Sub Click(ByVal control As Control)
        control.BeginInvoke(New Action(Sub() GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})))
    End Sub

    ''' <summary>Waits for a message box to be shown.</summary>
    Public Shared Function MessageBox() As Form
        Return WaitFor(Function() Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso f.GetType().Name = "MessageBoxForm"))
    End Function

    ''' <summary>Waits for the message box, presses its button and returns its message.</summary>
    Public Shared Function Answer(ByVal button As String) As String
        Dim box As Form = MessageBox()
        Dim message As String = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
        Dim pressed As Button = box.Controls.OfType(Of Button)().First(Function(b) b.Text = button)
        box.Invoke(New Action(AddressOf pressed.PerformClick))
        ' Closing the program from within the box's own message loop would leave Application.Run
        ' waiting, so this waits until that loop has ended.
        WaitFor(Function() Not box.Modal)
        Return message
    End Function

    ''' <summary>Loads the configuration and clock from the logger and waits until the load is done.</summary>
    Public Sub Load()
        Click(Main.cmdGo)
        WaitFor(Function() Main.cmdSendCFG.Enabled)
        Settle(Main)
    End Sub

    Public Sub TypeInto(ByVal box As Control, ByVal text As String)
        box.Invoke(New Action(Sub() box.Text = text))
    End Sub

    Public Shared Sub Unplug()
        Process.Start("rm", "-f " & DriveLink).WaitForExit()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' As the program's end would, this closes the dialogs that are still open with the window.
        Main.Invoke(New Action(Sub()
                                   For Each form As Form In Application.OpenForms.Cast(Of Form)().Reverse().ToList()
                                       form.Close()
                                   Next
                               End Sub))
        If Not ui.Join(10000) Then Throw New TimeoutException("The program did not end.")
        Unplug()
    End Sub
End Class
