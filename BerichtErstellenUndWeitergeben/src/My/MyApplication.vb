Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            ' Uses the form's default instance, which then becomes the main form.
            Me.MainForm = Global.BerichtErstellenUndWeitergeben.frmBenutzeroberflaeche
        End Sub

    End Class

End Namespace
