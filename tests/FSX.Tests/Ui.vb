Imports System.Diagnostics

' Windows Forms under Mono wants one UI thread: the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the real FSXForm as a user would: its message loop, and the modal dialogs it opens.
''' </summary>
Module Ui

    Function OpenForm() As FSX.FSXForm
        Dim form As New FSX.FSXForm()
        form.Show()
        Pump(50)
        Return form
    End Function

    ''' <summary>Runs the message loop for the given time.</summary>
    Sub Pump(milliseconds As Integer)
        Dim watch = Stopwatch.StartNew()
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop While watch.ElapsedMilliseconds < milliseconds
    End Sub

    ''' <summary>
    ''' Performs the click; a timer started before it finds the modal form that the click opens
    ''' and hands it to answer, which must close it.
    ''' </summary>
    Sub ClickAndAnswer(click As Action, answer As Action(Of Form))
        Dim answered As Boolean = False
        Using timer As New Timer() With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    Dim top = Application.OpenForms(Application.OpenForms.Count - 1)
                    If TypeOf top Is FSX.FSXForm Then Return
                    timer.Stop()
                    answered = True
                    answer(top)
                End Sub
            timer.Start()
            click()
        End Using
        Assert.True(answered, "no dialog was opened")
    End Sub

    ''' <summary>Answers an open-file dialog with the path, or cancels it when path is Nothing.</summary>
    Function ChooseFile(path As String) As Action(Of Form)
        Return Sub(dialog)
                   If path IsNot Nothing Then
                       Dim name = FindAll(Of ComboBox)(dialog).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                       ' The dialog may start at a folder that no longer exists: take it to the file's folder first.
                       name.Text = IO.Path.GetDirectoryName(path)
                       FindAll(Of Button)(dialog).First(Function(b) b.Text = "Open").PerformClick()
                       name.Text = path
                   End If
                   FindAll(Of Button)(dialog).First(Function(b) b.Text = If(path Is Nothing, "Cancel", "Open")).PerformClick()
               End Sub
    End Function

    ''' <summary>Reads a message box's text into the list, then presses its OK button.</summary>
    Function ReadMessage(shown As List(Of String)) As Action(Of Form)
        Return Sub(box)
                   shown.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(box)))
                   FindAll(Of Button)(box).First(Function(b) b.Text = "OK").PerformClick()
               End Sub
    End Function

    Function FindAll(Of T As Control)(parent As Control) As IEnumerable(Of T)
        Dim found = parent.Controls.OfType(Of T)().ToList()
        For Each child As Control In parent.Controls
            found.AddRange(FindAll(Of T)(child))
        Next
        Return found
    End Function

    ''' <summary>
    ''' A file that the open-file dialog can choose, in a folder of its own that holds no pictures: the dialog
    ''' draws a folder's image files on a thread that can lock it up when it changes folder or closes.
    ''' </summary>
    Function VideoFile(name As String) As String
        Dim path = IO.Path.Combine(IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "FSX.Tests")).FullName, name)
        IO.File.WriteAllText(path, "")
        Return path
    End Function

End Module
