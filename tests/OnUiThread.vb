Imports System.Collections.Concurrent
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test as the program runs: on one Windows Forms thread, since Mono's forms post the
''' read worker's completion to the first such thread. The default form instances are disposed
''' and the program's folder is emptied after each test, so every test starts anew.
''' </summary>
Module OnUiThread
    Private ReadOnly jobs As New BlockingCollection(Of Action)
    Private ui_thread As Thread
    ''' <summary>
    ''' The settings and AutoSave folder, emptied after each test
    ''' </summary>
    Public ReadOnly app_folder As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "/CalleMex/MetroTextual/"

    Sub Run(ByVal body As Action)
        If ui_thread Is Nothing Then
            ui_thread = New Thread(Sub()
                                       SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
                                       For Each job As Action In jobs.GetConsumingEnumerable()
                                           job()
                                       Next
                                   End Sub)
            ui_thread.IsBackground = True
            ui_thread.SetApartmentState(ApartmentState.STA)
            ui_thread.Start()
        End If
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim()
            jobs.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             failure = ex
                         Finally
                             For Each form In GetType(MetroTextual.My.MyProject.MyForms).GetProperties()
                                 form.SetValue(MetroTextual.My.MyProject.Forms, Nothing)
                             Next
                             If Directory.Exists(app_folder) Then
                                 Directory.Delete(app_folder, True)
                             End If
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then
            Throw New Exception(failure.Message, failure)
        End If
    End Sub

    ''' <summary>
    ''' Runs the action and returns the message that frmError showed meanwhile, closing it
    ''' </summary>
    Function ErrorShownBy(ByVal action As Action) As String
        Dim shown As String = Nothing
        AddHandler MetroTextual.My.MyProject.Forms.frmError.Shown, Sub()
                                                                        shown = MetroTextual.My.MyProject.Forms.frmError.lblMessage.Text
                                                                        MetroTextual.My.MyProject.Forms.frmError.Close()
                                                                    End Sub
        action()
        Return shown
    End Function

    Function TempFile(ByVal text As String) As String
        Dim path As String = IO.Path.GetTempFileName()
        File.WriteAllText(path, text)
        Return path
    End Function
End Module
