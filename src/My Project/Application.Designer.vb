Namespace My

    'アプリケーションの起動時に Speed フォームをメイン フォームにします。
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.WindowsApplication1.Speed
        End Sub

    End Class

End Namespace
