' The forms share the program's default instances, the device stand-in's settings and the
' current directory, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What a user does to the forms, and the device stand-in (stubs/coredll.c) that they talk to.
''' </summary>
Friend Module Helpers

    ''' <summary>Raises a control's Click as a user's click does, so the form's own handler runs.</summary>
    Sub Click(ByVal target As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Clicks, presses OK on the message box that the click shows, and returns its text (Nothing when none shows).</summary>
    Function MessageAfterClick(ByVal target As Control) As String
        Dim shown As String = Nothing
        Using closer As New Timer With {.Interval = 100}
            AddHandler closer.Tick, Sub()
                                        For Each box As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                            If box.GetType().Name = "MessageBoxForm" Then
                                                shown = box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box)
                                                box.Close()
                                            End If
                                        Next
                                    End Sub
            closer.Start()
            Click(target)
        End Using
        Return shown
    End Function

    ''' <summary>Gives the device a battery of key=value pairs (none when Nothing) and an empty call log, whose path it returns.</summary>
    Function Device(ByVal battery As String) As String
        Dim battery_file As String = IO.Path.GetTempFileName()
        If battery Is Nothing Then
            IO.File.Delete(battery_file)
        Else
            IO.File.WriteAllText(battery_file, battery)
        End If
        Environment.SetEnvironmentVariable("COREDLL_BATTERY", battery_file)
        Dim log As String = IO.Path.GetTempFileName()
        Environment.SetEnvironmentVariable("COREDLL_LOG", log)
        Return log
    End Function

End Module
