Namespace ViewModel

    ''' <summary>
    ''' The prior-year rollover (dialog RollOverData): finds last year's database, lists its payers
    ''' and recipients, and copies them into this year's. RolloverDataVM inherits it.
    ''' </summary>
    Public Class BaseFormPopup
        ''' <summary>
        ''' The file name of last year's database.
        ''' </summary>
        Public Property PriorDB As String
        ''' <summary>
        ''' The folder to start browsing for last year's database.
        ''' </summary>
        Public Property LocalDirectory As String

        ''' <summary>
        ''' The title of last year's edition.
        ''' </summary>
        Public Function GetPriorYearVersion() As String
            Throw New NotImplementedException("Rollover: roll over last year's payers and recipients")
        End Function

        ''' <summary>
        ''' The full path of last year's database, or "Not Found".
        ''' </summary>
        Public Function DisplayPriorYearLocation() As String
            Throw New NotImplementedException("Rollover: roll over last year's payers and recipients")
        End Function

        ''' <summary>
        ''' Records that the rollover was done or declined, so start-up stops offering it.
        ''' </summary>
        Public Sub UpdatePriorYearImportWhenExit(path As String)
            Throw New NotImplementedException("Rollover: roll over last year's payers and recipients")
        End Sub

        ''' <summary>
        ''' True when this year's database already has payers.
        ''' </summary>
        Public Function PayerTableExist() As Boolean
            Throw New NotImplementedException("Rollover: roll over last year's payers and recipients")
        End Function

        ''' <summary>
        ''' "" when path is not a usable tax database.
        ''' </summary>
        Public Function LinkPreviousBusinessEntity(path As String, o As Object) As String
            Throw New NotImplementedException("Rollover: roll over last year's payers and recipients")
        End Function

        ''' <summary>
        ''' Last year's payers (items with TaxIdAndName and CompanyId) into oPayers; their count as
        ''' text, "" for none.
        ''' </summary>
        Public Function LinkPreviousPayers(path As String, ByRef oPayers As Object) As String
            Throw New NotImplementedException("Rollover: roll over last year's payers and recipients")
        End Function

        Public Function LinkPreviousRecipients(path As String, ByRef oRecipients As Object) As String
            Throw New NotImplementedException("Rollover: roll over last year's payers and recipients")
        End Function

        Public Sub LinkPreviousEfile(path As String, ByRef oEfile As Object)
            Throw New NotImplementedException("Rollover: roll over last year's payers and recipients")
        End Sub

        Public Sub LinkPreviousStateId(path As String, ByRef oStateId As Object)
            Throw New NotImplementedException("Rollover: roll over last year's payers and recipients")
        End Sub

        Public Sub CreateBusinessEntityAllPayers()
            Throw New NotImplementedException("Rollover: roll over last year's payers and recipients")
        End Sub

        Public Sub CreateBusinessEntityAllRecipients()
            Throw New NotImplementedException("Rollover: roll over last year's payers and recipients")
        End Sub

        Public Sub ResetBusinessEntityDescription()
            Throw New NotImplementedException("Rollover: roll over last year's payers and recipients")
        End Sub

        Public Sub CreateBusinessEntitySinglePayer(compId As String)
            Throw New NotImplementedException("Rollover: roll over last year's payers and recipients")
        End Sub

        Public Sub CreateBusinessEntityRecipientsOfOnePayer(compId As String)
            Throw New NotImplementedException("Rollover: roll over last year's payers and recipients")
        End Sub

        Public Sub CreateEfileAccountforPreparer()
            Throw New NotImplementedException("Rollover: roll over last year's payers and recipients")
        End Sub

        ''' <summary>
        ''' The recipients of last year's payer compId into oData; "" for none.
        ''' </summary>
        Public Function ListOfRecipientsPerPayer(compId As String, ByRef oData As Object) As String
            Throw New NotImplementedException("Rollover: roll over last year's payers and recipients")
        End Function

        ''' <summary>
        ''' True when last year's payer is already in this year's database.
        ''' </summary>
        Public Function PayerExist(payerId As String) As Boolean
            Throw New NotImplementedException("Rollover: roll over last year's payers and recipients")
        End Function

        ''' <summary>
        ''' After a rollover: opens the registration when the program is not registered.
        ''' </summary>
        Public Sub CheckIsRegistration()
            Throw New NotImplementedException("Rollover: roll over last year's payers and recipients")
        End Sub
    End Class
End Namespace
