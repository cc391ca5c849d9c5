''' <summary>Opens frmMain as the program does, and answers its message boxes, for the tests.</summary>
Module Ui
    ''' <summary>Forgets the kept settings and the My Stations file, then opens a new frmMain.</summary>
    Function Fresh() As frmMain
        Try
            DeleteSetting("Greek Radio")
        Catch ex As Exception
        End Try
        IO.File.Delete(frmMain.MyStationsFile)
        Return Open()
    End Function

    Function Open() As frmMain
        Dim f As New frmMain()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Types an address into the My Stations box and clicks Add Station.</summary>
    Sub Add(ByVal f As frmMain, ByVal address As String)
        f.txtMyStation.Text = address
        f.cmdAdd.PerformClick()
    End Sub

    ''' <summary>Runs action, closes each message box it shows, and returns how many it closed.</summary>
    Function BoxesClosed(ByVal action As Action) As Integer
        Dim closed = 0
        Using t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   For Each box In Application.OpenForms.OfType(Of Form)().Where(Function(f) TypeOf f IsNot frmMain).ToList()
                                       box.Close()
                                       closed += 1
                                   Next
                               End Sub
            t.Start()
            action()
        End Using
        Return closed
    End Function

    ''' <summary>Lets the window manager answer, for five seconds at most.</summary>
    Sub WaitFor(ByVal condition As Func(Of Boolean))
        For i = 1 To 50
            If condition() Then Return
            Application.DoEvents()
            Threading.Thread.Sleep(100)
        Next
    End Sub
End Module
