Imports System.Threading

''' <summary>
''' Runs the tests' work on one STA thread with its own message loop, as the program runs on its
''' main thread, and answers the modal forms that a job opens on the way.
''' </summary>
Friend Module Ui
    Private okno As Form

    Private Sub ZacniNit()
        Dim pripravljen As New ManualResetEvent(False)
        Dim t As New Thread(Sub()
                                okno = New Form()
                                Dim rocaj = okno.Handle
                                pripravljen.Set()
                                Application.Run()
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        pripravljen.WaitOne()
    End Sub

    ''' <summary>Runs the work on the UI thread and passes on what it throws.</summary>
    Public Sub Run(delo As Action)
        Dim napaka As Exception = Nothing
        If okno Is Nothing Then ZacniNit()
        okno.Invoke(Sub()
                        Try
                            delo()
                        Catch ex As Exception
                            napaka = ex
                        End Try
                    End Sub)
        If napaka IsNot Nothing Then Throw New Exception(napaka.Message, napaka)
    End Sub

    ''' <summary>
    ''' Once a visible form that fits opens (a modal one included), hands it to the answer.
    ''' </summary>
    Public Sub Odgovori(ustreza As Func(Of Form, Boolean), odgovor As Action(Of Form))
        Dim ura As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler ura.Tick, Sub()
                                 For Each f As Form In Application.OpenForms
                                     If f.Visible AndAlso ustreza(f) Then
                                         ura.Stop()
                                         odgovor(f)
                                         Exit For
                                     End If
                                 Next
                             End Sub
        ura.Start()
    End Sub
End Module
