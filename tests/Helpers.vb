Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Shared set-up: the program's globals pointed at a fresh copy of a data file.</summary>
Module Helpers

    ''' <summary>Starts the program's data on a copy of tests/data/name (or on a new file when
    ''' name is Nothing), with no master password.</summary>
    Friend Function UseDataFile(ByVal name As String) As String
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".udc")
        If name IsNot Nothing Then File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", name), path)
        galrotra.My.MySettings.Default.datafile = path
        galrotra.My.MySettings.Default.MasterPassword = ""
        mp = New MasterPassword
        connectionsDB = New dataConnections
        PrepareDatabase()
        Return path
    End Function

    ''' <summary>Runs action, answering every message box it shows with reply, and returns the
    ''' texts of those boxes.</summary>
    Friend Function AnswerMessages(ByVal action As Action, Optional ByVal reply As DialogResult = DialogResult.OK) As List(Of String)
        Dim seen As New List(Of String)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.GetType().Name.Contains("MessageBox") Then
                                           seen.Add(f.Controls.Cast(Of Control).Aggregate(f.Text, Function(t, c) t & " " & c.Text))
                                           f.DialogResult = reply
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return seen
    End Function

End Module
