Namespace My

    ''' <summary>
    ''' Settings of this terminal. They are kept in MST_TMLSETTING of POSDB, edited with
    ''' FmTerminalSettingsDlg and read once per run.
    ''' </summary>
    Friend NotInheritable Class POSSettings

        Friend NotInheritable Class TerminalSettings

            Private Shared m_Settings As POSTMLSETDataset

            ''' <summary>
            ''' Returns the value stored for the parameter, or "" when it has none.
            ''' </summary>
            Public Shared Function GetParam(ByVal InParamName As String) As String
                If m_Settings Is Nothing Then
                    Dim Settings As New POSTMLSETDataset
                    Dim Adapter As New POSTMLSETDatasetTableAdapters.MST_TMLSETTINGTableAdapter
                    Adapter.Fill(Settings.MST_TMLSETTING)
                    m_Settings = Settings
                End If
                Dim Row As POSTMLSETDataset.MST_TMLSETTINGRow = m_Settings.MST_TMLSETTING.FindByTMLSET_NAME(InParamName)
                If Row Is Nothing OrElse Row.IsTMLSET_VALUENull Then
                    Return ""
                End If
                Return Row.TMLSET_VALUE
            End Function

        End Class

    End Class

End Namespace
