' The program's own window and data set, shared by all tests as the running program shares them.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Program

    ''' <summary>The main window as My.Application starts it, shown once so Form1_Load docks the panels.</summary>
    Function MainForm() As Form1
        Dim f As Form1 = Global.WindowsApplication1.My.MyProject.Forms.Form1
        If Not f.Visible Then
            f.Show()
            Application.DoEvents()
        End If
        Return f
    End Function

    ''' <summary>Runs act; while it waits in a modal window whose class is named formClass, answer closes it.</summary>
    Sub Answering(ByVal formClass As String, ByVal answer As Action(Of Form), ByVal act As Action)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.GetType().Name = formClass AndAlso f.Visible Then
                                           timer.Stop()
                                           answer(f)
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            act()
        Finally
            timer.Dispose()
        End Try
    End Sub

    ''' <summary>Runs act and answers the message box it shows with result; returns the box's message.</summary>
    Function AnsweringBox(ByVal result As DialogResult, ByVal act As Action) As String
        Dim message As String = Nothing
        Answering("MessageBoxForm", Sub(box)
                                        message = CStr(box.GetType().GetField("msgbox_text", _
                                            Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                                        box.DialogResult = result
                                    End Sub, act)
        Return message
    End Function

    ''' <summary>Opens an auto-hidden panel as a user does, by clicking its tab at the window's edge.</summary>
    Sub OpenPanel(ByVal panel As Form)
        If panel.Parent.Visible Then Exit Sub
        Dim tabs = MainForm().DockContainer1.Controls.OfType(Of FlowLayoutPanel).SelectMany(Function(strip) strip.Controls.OfType(Of Button))
        tabs.Single(Function(tab) tab.Text = panel.Text).PerformClick()
    End Sub

    ''' <summary>File > Создать on an empty, unchanged data set.</summary>
    Sub NewProject()
        DS.Clear()
        DS.AcceptChanges()
        MainForm().СодатьToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>An LString row holding the given names, as column, name, column, name…</summary>
    Function AddNames(ByVal ParamArray columnAndName() As String) As DataSet1.LStringRow
        Dim row As DataSet1.LStringRow = DS.LString.NewRow
        For i As Integer = 0 To columnAndName.Length - 1 Step 2
            row(columnAndName(i)) = columnAndName(i + 1)
        Next
        DS.LString.AddLStringRow(row)
        Return row
    End Function

End Module
