' The tests share the game's module state, so they run one at a time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Plays the part of the player: while a job waits for clicks, a timer acts on every tick.
''' </summary>
Module Player

    Sub Play(ByVal Job As Action, ByVal Tick As Action)
        Dim Timer As New Timer With {.Interval = 20}
        AddHandler Timer.Tick, Sub() Tick()
        Timer.Start()
        Try
            Job()
        Finally
            Timer.Dispose()
        End Try
    End Sub

    ''' <summary>Clicks a control as the mouse does, raising its Click event.</summary>
    Sub Click(ByVal Target As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Target, {EventArgs.Empty})
    End Sub

End Module
