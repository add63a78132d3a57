Imports System.Reflection

''' <summary>
''' Drives the program's forms as its start and its user do: the forms are the program's own
''' default instances, and events are raised through the controls' own On... methods.
''' </summary>
Friend Module Helpers

    ''' <summary>
    ''' Closes the Form1 that ran before, then starts a new one on the config file at inipath,
    ''' as the program's start does.
    ''' </summary>
    Function StartForm1(ByVal inipath As String) As JallaTro.Form1
        CloseForm1()
        Dim f As JallaTro.Form1 = App.Forms.Form1
        f.inipath = inipath
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Hands Form1's hook procedure key events: a virtual-key code is a key-down, its negative a key-up.</summary>
    Sub Press(ByVal f As JallaTro.Form1, ByVal ParamArray events As Integer())
        For Each vk As Integer In events
            Dim k As New JallaTro.Form1.KBDLLHOOKSTRUCT With {.vkCode = Math.Abs(vk)}
            f.KeyboardProc(0, New IntPtr(If(vk > 0, &H100, &H101)), k)
        Next
    End Sub

    ''' <summary>Closes Form1 as the program's exit does, so that no tray icon outlives the display.</summary>
    Sub CloseForm1()
        If App.Forms.m_Form1 IsNot Nothing Then App.Forms.m_Form1.Close()
        App.Forms.Form1 = Nothing
    End Sub

    Function ConfigFile(ByVal ParamArray lines() As String) As String
        Dim path As String = IO.Path.GetTempFileName()
        IO.File.WriteAllLines(path, lines)
        Return path
    End Function

    ''' <summary>Waits up to ten seconds for a file that a started process writes; true once it exists.</summary>
    Function WaitForFile(ByVal path As String) As Boolean
        For waited As Integer = 0 To 100
            If IO.File.Exists(path) Then Return True
            Threading.Thread.Sleep(100)
        Next
        Return False
    End Function

    Sub Raise(ByVal target As Control, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    ''' <summary>
    ''' Runs an action that may open modal windows; each tick of a timer on this thread hands the
    ''' open modal window to answer, which closes it. Returns how many windows were answered.
    ''' </summary>
    Function WithModal(ByVal action As Action, ByVal answer As Action(Of Form)) As Integer
        Dim count As Integer = 0
        Using t As New Timer()
            t.Interval = 200
            AddHandler t.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.Modal Then count += 1 : answer(f) : Exit For
                                   Next
                               End Sub
            t.Start()
            action()
        End Using
        Return count
    End Function
End Module

''' <summary>Each test of the forms ends with the program's forms closed and its culture as before.</summary>
Public MustInherit Class FormTests
    Implements IDisposable

    Private ReadOnly culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            f.Close()
        Next
        CloseForm1()
        Threading.Thread.CurrentThread.CurrentCulture = culture
    End Sub
End Class

''' <summary>
''' Runs the program itself, with the Windows stand-in, on a config file beside it.
''' </summary>
Friend Module Program

    ''' <summary>
    ''' Starts the program with these config lines, writes the input lines to its standard input
    ''' ("wait MS" pauses instead) and returns what it printed until the stand-in reports every key
    ''' as handled.
    ''' </summary>
    Function RunProgram(ByVal config As String(), ByVal ParamArray input As String()) As String
        Dim exe As String = GetType(JallaTro.Form1).Assembly.Location
        IO.File.WriteAllLines(IO.Path.ChangeExtension(exe, ".ini"), config)
        Dim info As New ProcessStartInfo("mono", """" & exe & """") With {
            .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True,
            .StandardOutputEncoding = Text.Encoding.UTF8}
        Dim output As New Text.StringBuilder
        Using p As Process = Process.Start(info)
            For Each line As String In input
                If line.StartsWith("wait ") Then
                    Threading.Thread.Sleep(CInt(line.Substring(5)))
                Else
                    p.StandardInput.WriteLine(line)
                    p.StandardInput.Flush()
                End If
            Next
            Dim keys As Integer = input.Count(Function(l) l.StartsWith("down") Or l.StartsWith("up"))
            Do While keys > 0
                Dim read = p.StandardOutput.ReadLineAsync()
                If Not read.Wait(30000) OrElse read.Result Is Nothing Then Exit Do
                output.AppendLine(read.Result)
                If read.Result.StartsWith("in ") Then keys -= 1
            Loop
            p.Kill()
        End Using
        Return output.ToString()
    End Function

    Function Lines(ByVal ParamArray text As String()) As String
        Return String.Join(Environment.NewLine, text) & Environment.NewLine
    End Function
End Module
