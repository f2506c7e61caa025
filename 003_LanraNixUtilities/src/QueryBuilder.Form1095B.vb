Partial Public Class QueryBuilder

    ''' <summary>
    ''' The month flags of a Part IV line as the IrsFormData1095B columns spell them (Is23Jan ...
    ''' Is23Dec); the 1095-C and 1094-C columns spell them the same way.
    ''' </summary>
    Public Shared ReadOnly Months1095B As String() = {"Jan", "Feb", "Mar", "April", "May", "June", "July", "Aug", "Sep", "Oct", "Nov", "Dec"}

    ''' <summary>
    ''' The IrsFormData1095B columns a 1095-B entry writes, each with a parameter of the same name:
    ''' Parts I to III, then for each Part IV line 23 to 40 the names, TIN, DOB, all-months flag and
    ''' month flags.
    ''' </summary>
    Public Shared ReadOnly Columns1095B As String() = MakeColumns1095B()

    Private Shared Function MakeColumns1095B() As String()
        Dim columns As New List(Of String) From {"RecipientDob", "OriginCoverage", "IRSBox9", "EmployerName", "EmployerEin",
            "EmployerStreet", "EmployerCity", "EmployerState", "EmployerPostal", "ProviderName", "ProviderEin", "ProviderPhone",
            "ProviderStreet", "ProviderCity", "ProviderState", "ProviderPostal", "IsVoid", "IsCorrected"}
        For line = 23 To 40
            columns.AddRange(CoveredLineColumns(line))
        Next
        Return columns.ToArray()
    End Function

    ''' <summary>
    ''' The columns of a covered individual's line (1095-B Part IV, 1095-C Part III): the names,
    ''' TIN, DOB, all-months flag and month flags.
    ''' </summary>
    Private Shared Function CoveredLineColumns(ByVal line As Integer) As IEnumerable(Of String)
        Return {"_FirstName", "_MI", "_LastName", "_Suffix", "_TIN", "_Dob"}.Select(Function(part) "L" & line & part).
            Concat({"AllMonths"}.Concat(Months1095B).Select(Function(coveredMonth) "Is" & line & coveredMonth))
    End Function

    ''' <summary>
    ''' Parameters @RecipientId, @FilerId, @ClientId. The recipient row with its 1095-B form.
    ''' </summary>
    Public Shared Function GetTaxData1095B() As String
        Return "SELECT r.Id AS Id, r.Id AS RecipientId, " & RecipientColumns & ", frm.ClientId, frm." & String.Join(", frm.", Columns1095B) & "
                FROM Recipient r INNER JOIN BusinessEntity be ON be.Id = r.RecipientEntityId
                INNER JOIN IrsFormData1095B frm ON frm.RecipientId = r.Id AND frm.ClientId = @ClientId
                WHERE r.Id = @RecipientId AND r.FilerId = @FilerId;"
    End Function

    ''' <summary>
    ''' Parameters: Columns1095B as @Name, plus @RecipientId, @ClientId, @FilerId, @TaxYear.
    ''' </summary>
    Public Shared Function Insert1095B() As String
        Return "INSERT INTO IrsFormData1095B (RecipientId, RecipientIrsFormDataId, TaxYear, IsPrinted, ClientId, IsEFile, IsFinished, " &
               String.Join(", ", Columns1095B) & ") VALUES (@RecipientId, @FilerId, @TaxYear, 0, @ClientId, 0, 1, @" &
               String.Join(", @", Columns1095B) & ");"
    End Function

    ''' <summary>
    ''' Parameters as Insert1095B; the row is found by @RecipientId and @ClientId.
    ''' </summary>
    Public Shared Function Update1095B() As String
        Return "UPDATE IrsFormData1095B SET RecipientIrsFormDataId = @FilerId, IsFinished = 1, " &
               String.Join(", ", Columns1095B.Select(Function(c) c & " = @" & c)) &
               " WHERE RecipientId = @RecipientId AND ClientId = @ClientId;"
    End Function

    ''' <summary>
    ''' Parameter @FilerId. Writes the payer's pending 1094-B row (FILING 'P') anew with the count of
    ''' its 1095-B forms that are not void, then reads it through viewForm1094BPerRecipientPerFiler.
    ''' </summary>
    Public Shared Function Get1094BSummary() As String
        Return "DELETE FROM IrsFormData1094B WHERE FilerId = @FilerId AND FILING = 'P';
                INSERT INTO IrsFormData1094B (FilerId, TotalFormCount, FILING)
                SELECT @FilerId, COUNT(*), 'P' FROM IrsFormData1095B frm INNER JOIN Recipient r ON r.Id = frm.RecipientId
                WHERE r.FilerId = @FilerId AND frm.IsVoid = 0;
                SELECT * FROM viewForm1094BPerRecipientPerFiler WHERE COMPFEDID = @FilerId AND FILING = 'P';"
    End Function

End Class
