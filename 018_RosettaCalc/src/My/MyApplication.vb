' Hooks the application's Shutdown event with an empty handler, so shutdown does no extra work.
Namespace My

    Partial Friend Class MyApplication

        Private Sub MyApplication_ShutDown(sender As Object, e As EventArgs) Handles Me.Shutdown
        End Sub

    End Class

End Namespace
