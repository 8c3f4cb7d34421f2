Namespace My

    ' The start: the compiler supplies MyApplication for MyType WindowsForms; this names the main form.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.CustomerExtraction.CustomerExtractForm
        End Sub

    End Class

    <Global.Microsoft.VisualBasic.HideModuleName()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.CustomerExtraction.My.MySettings
            Get
                Return Global.CustomerExtraction.My.MySettings.Default
            End Get
        End Property

    End Module

End Namespace
