Imports System.Reflection

' Two test threads starting Mono's X11 driver at once crash the test host.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs an action that blocks in ShowDialog or MessageBox.Show. A timer on the test's thread finds
''' each modal window, records what it shows and closes it, so that the action returns.
''' </summary>
Friend Module Modal

    ''' <summary>
    ''' Returns a message box's text, or a dialog's class name, for each modal window in order.
    ''' A dialog is closed through its own MenuItem1 when exitByMenu is set; one that stays open
    ''' is recorded as such and closed.
    ''' </summary>
    Function Shown(ByVal action As Action, Optional ByVal exitByMenu As Boolean = False) As List(Of String)
        Dim seen As New List(Of String)
        Dim handled As New HashSet(Of Form)
        Dim timer As New Timer()
        timer.Interval = 50
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If Not f.Modal Then Continue For
                    Dim text As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    If Not handled.Add(f) Then
                        seen.Add(f.GetType().Name & " stayed open")
                        f.Close()
                    ElseIf text IsNot Nothing Then
                        seen.Add(CStr(text.GetValue(f)))
                        f.Close()
                    Else
                        seen.Add(f.GetType().Name)
                        If exitByMenu Then
                            CType(f.GetType().GetProperty("MenuItem1", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), MenuItem).PerformClick()
                        Else
                            f.Close()
                        End If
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

End Module

''' <summary>
''' Reads a dialog's result text such as "Capacity [F]: 4".
''' </summary>
Friend Module Reading

    ''' <summary>
    ''' Checks that text is label, a number within a ten-thousandth of expected, then unit.
    ''' </summary>
    Sub Shows(ByVal label As String, ByVal expected As Double, ByVal text As String, Optional ByVal unit As String = "")
        Assert.StartsWith(label, text)
        Assert.EndsWith(unit, text)
        Dim actual As Double = Double.Parse(text.Substring(label.Length, text.Length - label.Length - unit.Length))
        Assert.InRange(actual, expected - Math.Abs(expected) / 10000, expected + Math.Abs(expected) / 10000)
    End Sub

End Module
