''' <summary>
''' Runs a click that opens a modal window, and acts on that window once its message loop is idle.
''' Tests share Module1's fields, so they run one at a time.
''' </summary>
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Janelas

    Friend ReadOnly Property Forms As Madeira.My.MyProject.MyForms
        Get
            Return Madeira.My.MyProject.Forms
        End Get
    End Property

    Friend Sub AoAbrir(ByVal clique As Action, ByVal acao As Action)
        Dim ocioso As EventHandler = Nothing
        ocioso = Sub(o, e)
                     RemoveHandler Application.Idle, ocioso
                     acao()
                 End Sub
        AddHandler Application.Idle, ocioso
        clique()
    End Sub

End Module
