Imports System.Runtime.ExceptionServices
Imports System.Runtime.InteropServices
Imports System.Threading

' Drives the program as a user would: started by its own start, on a thread of its own, so that each
' test gets new default instances of the forms (they are kept per thread).
Friend Module Ui

    <ThreadStatic> Private s_Failure As ExceptionDispatchInfo

    ' Starts the program as its start does, acts on the main window, then closes it, which ends the program.
    Friend Sub Start(ByVal action As Action(Of MainForm))
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim thread As New Thread(Sub()
            Try
                WhenShown(Of MainForm)(Sub(main)
                    action(main)
                    main.Close()
                End Sub)
                Global.Vorleser.My.MyProject.Application.Run(New String() {})
            Catch ex As Exception
                s_Failure = ExceptionDispatchInfo.Capture(ex)
            Finally
                For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    form.Dispose()
                Next
            End Try
            failure = s_Failure
        End Sub)
        thread.IsBackground = True
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        If Not thread.Join(TimeSpan.FromSeconds(60)) Then Throw New TimeoutException("Ein Fenster blieb offen.")
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ' Acts on the next form of type T that is shown, inside its message loop; on a failure the form
    ' is closed and the failure is reported when the program ends.
    Friend Sub WhenShown(Of T As Form)(ByVal action As Action(Of T))
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
            Dim form As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
            If form Is Nothing Then Return
            timer.Dispose()
            Try
                action(form)
            Catch ex As Exception
                If s_Failure Is Nothing Then s_Failure = ExceptionDispatchInfo.Capture(ex)
                form.Close()
            End Try
        End Sub
        timer.Start()
    End Sub

End Module

' Mono cannot open an address here: Process.Start fails and logs "Couldn't find executable <address>"
' (../shared/JOBS.md). This keeps Mono's process log lines, to show which address a click reached.
Friend Module ProcessLog

    <UnmanagedFunctionPointer(CallingConvention.Cdecl)>
    Private Delegate Sub LogHandler(ByVal domain As IntPtr, ByVal level As IntPtr, ByVal message As IntPtr, ByVal fatal As Integer, ByVal userData As IntPtr)

    Private Declare Ansi Sub mono_trace_set_mask_string Lib "__Internal" (ByVal mask As String)
    Private Declare Ansi Sub mono_trace_set_level_string Lib "__Internal" (ByVal level As String)
    Private Declare Sub mono_trace_set_log_handler Lib "__Internal" (ByVal handler As LogHandler, ByVal userData As IntPtr)

    Private ReadOnly s_Lines As New List(Of String)
    Private ReadOnly s_Handler As LogHandler = Sub(domain, level, message, fatal, userData)
        SyncLock s_Lines
            s_Lines.Add(Marshal.PtrToStringAnsi(message))
        End SyncLock
    End Sub

    Sub New()
        mono_trace_set_mask_string("io-layer-process")
        mono_trace_set_log_handler(s_Handler, IntPtr.Zero)
    End Sub

    ' Runs the click with Mono's process log on and returns the addresses that it handed to Process.Start.
    Friend Function Started(ByVal click As Action) As List(Of String)
        Const Marker As String = "Couldn't find executable "
        SyncLock s_Lines
            s_Lines.Clear()
        End SyncLock
        mono_trace_set_level_string("debug")
        Try
            click()
        Catch ex As Exception When TypeOf ex.GetBaseException() Is System.ComponentModel.Win32Exception
        Finally
            mono_trace_set_level_string("error")
        End Try
        SyncLock s_Lines
            Return s_Lines.Where(Function(line) line.Contains(Marker)).Select(Function(line) line.Substring(line.IndexOf(Marker) + Marker.Length)).ToList()
        End SyncLock
    End Function

End Module
