<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Helpers that drive the library's screens under Xvfb, and start or stop the service stand-in.
Module Screens
    Private StandIn As Process
    Private Failure As Exception
    Friend Messages As New List(Of String)

    Sub StartStandIn()
        If StandIn IsNot Nothing AndAlso Not StandIn.HasExited Then Exit Sub
        StandIn = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "RalnonorService.exe") & """") With {.UseShellExecute = False})
        WaitFor(Function() MainModule.InternetConnectionIsEstablished())
    End Sub

    Sub StopStandIn()
        If StandIn Is Nothing OrElse StandIn.HasExited Then Exit Sub
        StandIn.Kill()
        StandIn.WaitForExit()
    End Sub

    Sub WaitFor(ByVal done As Func(Of Boolean))
        Dim until As Date = Now.AddSeconds(30)
        While Not done()
            If Now > until Then Throw New TimeoutException()
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    ' Readies this thread for the screens as the example host does, and closes each message box
    ' that they show, keeping its text in Messages.
    Sub StartScreens()
        WindowsFormsSynchronizationContext.AutoInstall = False
        Threading.SynchronizationContext.SetSynchronizationContext(Nothing)
        Messages.Clear()
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.GetType().Name.Contains("MessageBox") Then
                                       Messages.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                                       f.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
    End Sub

    ' For a modal entry: runs act on its form once the form is shown, then closes it. Check
    ' rethrows what act threw.
    Sub WhenShown(Of T As Form)(ByVal act As Action(Of T))
        Failure = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim frm As T = Application.OpenForms.OfType(Of T).FirstOrDefault()
                                   If frm Is Nothing OrElse Not frm.Visible Then Exit Sub
                                   timer.Stop()
                                   Try
                                       act(frm)
                                   Catch ex As Exception
                                       Failure = ex
                                   Finally
                                       frm.Close()
                                   End Try
                               End Sub
        timer.Start()
    End Sub

    Sub Check()
        If Failure IsNot Nothing Then Throw New Exception("The screen failed", Failure)
    End Sub

    ' Raises a control's event as a user would, through its protected On... method.
    Sub Raise(ByVal c As Object, ByVal method As String, ByVal e As EventArgs)
        c.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {e})
    End Sub

    Sub ClickLink(ByVal lnk As LinkLabel)
        Raise(lnk, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(lnk.Links(0)))
    End Sub
End Module
