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
        If App.Forms.m_Form1 IsNot Nothing Then App.Forms.m_Form1.Close()
        App.Forms.Form1 = Nothing
        Dim f As JallaTro.Form1 = App.Forms.Form1
        f.inipath = inipath
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Function ConfigFile(ByVal ParamArray lines() As String) As String
        Dim path As String = IO.Path.GetTempFileName()
        IO.File.WriteAllLines(path, lines)
        Return path
    End Function

    Sub Raise(ByVal target As Control, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {e})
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
