Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's own default instances as a user would: clicks, links and message boxes.
''' </summary>
Module Ui

    ReadOnly Property Forms As SOLTERIO.My.MyProject.MyForms
        Get
            Return SOLTERIO.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Starts as the program does: INDEX is shown, and its button enters the member page.</summary>
    Function EnterPage() As SOLTERIO.PAGEPERSONNELLE
        Forms.INDEX.Show()
        Forms.INDEX.Button1.PerformClick()
        Return Forms.PAGEPERSONNELLE
    End Function

    Sub ClickLink(link As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    ''' <summary>Runs the click and returns, in order, the text of each message box it shows, closing each.</summary>
    Function Messages(click As Action) As List(Of String)
        Dim seen As New List(Of String)
        Dim timer As New Timer With {.Interval = 20}
        AddHandler timer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If box.GetType().Name = "MessageBoxForm" AndAlso box.Visible Then
                        seen.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                        box.Close()
                    End If
                Next
            End Sub
        timer.Start()
        click()
        timer.Dispose()
        Return seen
    End Function
End Module
