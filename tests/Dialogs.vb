Imports System.Reflection

''' <summary>
''' Runs an action that may open message boxes or modal screens, closes each one as it appears and
''' returns what they said ("caption|message" for a message box, the caption for a screen), so that
''' no test waits on a dialog.
''' </summary>
Module Dialogs
    Function Answering(action As Action) As List(Of String)
        Dim seen As New List(Of String)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If open.Modal Then
                        Dim message = open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                        seen.Add(If(message Is Nothing, open.Text, open.Text & "|" & CStr(message.GetValue(open))))
                        open.Close()
                    End If
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return seen
    End Function

    ''' <summary>
    ''' A file beside the program (its start-up folder), removed so that the program makes it anew.
    ''' </summary>
    Sub Remove(fileName As String)
        IO.File.Delete(IO.Path.Combine(Application.StartupPath, fileName))
    End Sub

    ''' <summary>
    ''' Closes every open screen without its closing handlers (Dispose, not Close).
    ''' </summary>
    Sub CloseAll()
        For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
            open.Hide()
            open.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' Drops one file on the main window's spreadsheet box, as a user dragging it from a file manager.
    ''' </summary>
    Sub DropFile(window As frmMain, file As String)
        Dim drop As New DragEventArgs(New DataObject(DataFormats.FileDrop, New String() {file}), 0, 0, 0, DragDropEffects.All, DragDropEffects.All)
        GetType(Control).GetMethod("OnDragDrop", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(window.SpreadsheetTextBox, {drop})
    End Sub

    ''' <summary>
    ''' Runs one statement on a database file beside the program, through the program's own OleDb
    ''' (late bound: the framework's OleDb types have the same names).
    ''' </summary>
    Sub Execute(fileName As String, statement As String, ParamArray values As Object())
        Query(fileName, statement, values, Function(command) command.ExecuteNonQuery())
    End Sub

    ''' <summary>
    ''' One column of the first row a query returns, or Nothing when it returns no row.
    ''' </summary>
    Function Read(fileName As String, statement As String, column As String, ParamArray values As Object()) As Object
        Return Query(fileName, statement, values,
                     Function(command)
                         Dim reader As Object = command.ExecuteReader()
                         Return If(reader.Read(), reader(column), Nothing)
                     End Function)
    End Function

    Private Function Query(fileName As String, statement As String, values As Object(), use As Func(Of Object, Object)) As Object
        Dim program = GetType(frmMain).Assembly
        Dim db As Object = Activator.CreateInstance(program.GetType("System.Data.OleDb.OleDbConnection"), "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & IO.Path.Combine(Application.StartupPath, fileName))
        db.Open()
        Try
            Dim command As Object = Activator.CreateInstance(program.GetType("System.Data.OleDb.OleDbCommand"), statement, db)
            For Each value In values
                command.Parameters.AddWithValue("?", value)
            Next
            Return use(command)
        Finally
            db.Close()
        End Try
    End Function
End Module
