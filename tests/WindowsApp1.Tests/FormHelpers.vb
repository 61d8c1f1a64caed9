' Drives Form1 as a user does: a shown form, a working folder whose a/ holds the engine, and
' a timer that answers every dialog Compute opens.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module FormHelpers
    ' Closes what an earlier test left open, then shows a new Form1.
    Function NewForm() As Form1
        For Each old As Form In Application.OpenForms.Cast(Of Form).ToList()
            old.Close()
        Next
        Dim f As New Form1()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ' A click on an item with CheckOnClick both selects and checks it.
    Sub Pick(list As CheckedListBox, index As Integer)
        list.SelectedIndex = index
        list.SetItemChecked(index, True)
    End Sub

    ' A fresh current folder whose a/ holds the built engine.
    Function WorkDir() As String
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(IO.Path.Combine(dir, "a"))
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "GSDSURV01.exe"), IO.Path.Combine(dir, "a", "GSDSURV01.exe"))
        Environment.CurrentDirectory = dir
        Return dir
    End Function

    ' Clicks Compute and closes each dialog it opens; returns the dialogs' captions.
    Function Compute(f As Form1) As List(Of String)
        Dim captions As New List(Of String)
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each d As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If Not TypeOf d Is Form1 Then
                                       captions.Add(d.Text)
                                       d.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        f.Button1.PerformClick()
        t.Stop()
        Return captions
    End Function

    Function Tokens(line As String) As String()
        Return line.Split(New Char() {" "c, vbTab}, StringSplitOptions.RemoveEmptyEntries)
    End Function
End Module
