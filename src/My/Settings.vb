Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' The composition window reads the COFIDS connection string by its hidden name: the same
        ''' setting is registered under that name too, so both sides agree.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Dim hiddenName As New Global.System.Configuration.SettingsProperty(Properties("COFIDSConnectionString"))
            hiddenName.Name = Placeholder.DecodeText("|pyv{l|PQQZ\KVPQlKMVQX")
            Properties.Add(hiddenName)
        End Sub

    End Class

End Namespace
