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

    ''' <summary>Runs action, handing each modal window that it opens to handle, once, one at a
    ''' time.</summary>
    Friend Sub WithDialogs(ByVal action As Action, ByVal handle As Action(Of Form))
        Dim known As New List(Of Form)(Application.OpenForms.Cast(Of Form))
        Dim busy As Boolean
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   If busy Then Exit Sub
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If f.Modal AndAlso f.Visible AndAlso Not known.Contains(f) Then
                                           known.Add(f)
                                           busy = True
                                           Try
                                               handle(f)
                                           Finally
                                               busy = False
                                           End Try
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
    End Sub

    ''' <summary>Runs action, answering every message box it shows with reply, and returns the
    ''' texts of those boxes (Mono's message box keeps its text in a field).</summary>
    Friend Function AnswerMessages(ByVal action As Action, Optional ByVal reply As DialogResult = DialogResult.OK) As List(Of String)
        Dim seen As New List(Of String)
        WithDialogs(action, Sub(box)
                                seen.Add(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                                box.DialogResult = reply
                            End Sub)
        Return seen
    End Function

    ''' <summary>Starts the main window, as the program does, on the data set up before.</summary>
    Friend Function StartMain() As frmMain
        ' The windows of earlier tests go, as a new program has none.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        connectionsDB = New dataConnections
        Dim main As New frmMain
        main.Show()
        Return main
    End Function

    ''' <summary>Selects the tree node with this text.</summary>
    Friend Sub SelectNode(ByVal main As frmMain, ByVal text As String)
        Dim all = main.treeConnections.Nodes.Cast(Of TreeNode).ToList()
        For i As Integer = 0 To Integer.MaxValue
            If i >= all.Count Then Throw New ArgumentException(text)
            If all(i).Text = text Then main.treeConnections.SelectedNode = all(i) : Exit Sub
            all.AddRange(all(i).Nodes.Cast(Of TreeNode))
        Next
    End Sub

    ''' <summary>Gives a bound control a value, as a user does by typing and moving on: its
    ''' bindings write the value to the row when it loses the focus.</summary>
    Friend Sub Enter(ByVal control As Control, ByVal value As Object)
        If TypeOf control Is CheckBox Then
            CType(control, CheckBox).Checked = value
        ElseIf TypeOf control Is ComboBox Then
            CType(control, ComboBox).SelectedValue = value
        Else
            control.Text = value
        End If
        For Each b As Binding In control.DataBindings
            b.WriteValue()
        Next
    End Sub

    ''' <summary>Lets the X server show and paint the windows, as it has before a user clicks.</summary>
    Friend Sub Settle()
        For i As Integer = 1 To 10
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Next
    End Sub

End Module
