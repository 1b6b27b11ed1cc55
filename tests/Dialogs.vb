' Test helpers: complete a modal dialog from a Windows Forms timer, as a user would click it.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Dialogs

    ''' <summary>Runs act on the first form that becomes visible after this call.</summary>
    Sub WhenOpen(act As Action(Of Form))
        Dim visibleNow = Application.OpenForms.Cast(Of Form).Where(Function(f) f.Visible).ToList()
        Dim t As New Timer With {.Interval = 100}
        Dim ticks = 0
        AddHandler t.Tick, Sub()
                               ticks += 1
                               Dim opened = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Visible AndAlso Not visibleNow.Contains(f))
                               If opened Is Nothing AndAlso ticks < 100 Then Return
                               t.Stop()
                               If opened IsNot Nothing Then act(opened)
                           End Sub
        t.Start()
    End Sub

    ''' <summary>The first control of type T below parent, with the given text unless that is Nothing.</summary>
    Function Find(Of T As Control)(parent As Control, Optional text As String = Nothing) As T
        For Each c As Control In parent.Controls
            If TypeOf c Is T AndAlso (text Is Nothing OrElse c.Text = text) Then Return CType(c, T)
            Dim inner = Find(Of T)(c, text)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    ''' <summary>Picks family, style and size in the platform's font dialog and clicks OK.</summary>
    Sub ChooseFont(dialog As Form, family As String, style As String, size As String)
        Dim lists = dialog.Controls.OfType(Of ListBox)().ToList()
        lists.First(Function(l) l.Items.Contains(family)).SelectedItem = family
        lists.First(Function(l) l.Items.Contains(style)).SelectedItem = style
        lists.First(Function(l) l.Items.Contains(size)).SelectedItem = size
        Find(Of Button)(dialog, "OK").PerformClick()
    End Sub
End Module
