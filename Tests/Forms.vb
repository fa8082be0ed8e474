Imports System.IO
Imports Xunit

' The tests share the working directory and the forms' message loop, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: a fresh working folder for the files a program reads and writes, and an
''' answer to the modal dialog that a click opens, so that no test waits on a person.
''' </summary>
Module Forms

    ''' <summary>Makes a new empty folder the working directory.</summary>
    Sub NewWorkingFolder()
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Environment.CurrentDirectory = folder
    End Sub

    ''' <summary>Makes a new folder, holding a copy of the shipped MEGACITIES.db, the working directory.</summary>
    Sub NewFolderWithDatabase()
        NewWorkingFolder()
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MEGACITIES.db"), "MEGACITIES.db")
    End Sub

    ''' <summary>The grid's header texts, then each of its rows, as cells joined by a bar.</summary>
    Function GridLines(ByVal grid As DataGridView) As String()
        Dim lines As New List(Of String) From {String.Join("|", From column As DataGridViewColumn In grid.Columns Select column.HeaderText)}
        For Each row As DataGridViewRow In grid.Rows
            lines.Add(String.Join("|", From cell As DataGridViewCell In row.Cells Select CStr(cell.Value)))
        Next
        Return lines.ToArray()
    End Function

    ''' <summary>
    ''' Runs click, which opens a modal dialog, and hands that dialog to answer once it shows;
    ''' answer must close it.
    ''' </summary>
    Sub AnswerDialog(ByVal click As Action, ByVal answer As Action(Of Form))
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each dialog As Form In Application.OpenForms
                        If dialog.Modal Then
                            timer.Stop()
                            answer(dialog)
                            Exit For
                        End If
                    Next
                End Sub
            timer.Start()
            click()
        End Using
    End Sub

    ''' <summary>
    ''' Runs click, which shows a message box, closes the box and returns its caption and message,
    ''' joined by a bar. Mono's message box keeps its message in the field msgbox_text.
    ''' </summary>
    Function MessageShownBy(ByVal click As Action) As String
        Dim shown As String = Nothing
        AnswerDialog(click,
                     Sub(box)
                         Dim message = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                         shown = box.Text & "|" & CStr(message.GetValue(box))
                         box.Close()
                     End Sub)
        Return shown
    End Function
End Module
