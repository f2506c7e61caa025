Imports System.Data.SQLite
Imports System.Globalization
Imports LanraNix.Utilities

Namespace ViewModel

    ''' <summary>
    ''' One W-2 (wage and tax statement) of an employee, row of IrsFormDataW2. Amounts are the box
    ''' texts, saved without commas; CodeA..CodeD are box 12 codes (W2Box12CodesEnum names) or "".
    ''' </summary>
    Public Class IrsFormW2VM
        Inherits _BaseIrsFormVM

        ''' <summary>
        ''' The employee comes in with the form and is kept in the inherited CurrRecipientVm; no
        ''' form data is read until RetrieveTaxData runs.
        ''' </summary>
        Public Sub New(ByVal currentRecipientVm As RecipientVM)
            CurrRecipientVm = currentRecipientVm
        End Sub

        Public Property ControlNo As String
        Public Property Wages As String
        Public Property FedIncomeTWH As String
        Public Property SSWages As String
        Public Property SSTWH As String
        Public Property MedicareWagesTips As String
        Public Property MedicareTWH As String
        Public Property SSTips As String
        Public Property AllocatedTips As String
        Public Property VerificationCode As String
        Public Property DependentCareBenefits As String
        Public Property NonqualifiedPlans As String
        ''' <summary>
        ''' Each code pairs with the amount of the same letter (CodeA with AmtA); UpdateTaxData
        ''' saves the code text as it is and the amount through Amount.
        ''' </summary>
        Public Property CodeA As String
        Public Property CodeB As String
        Public Property CodeC As String
        Public Property CodeD As String
        Public Property AmtA As String
        Public Property AmtB As String
        Public Property AmtC As String
        Public Property AmtD As String
        Public Property IsStatutoryEmployee As Boolean
        Public Property IsRetirementPlan As Boolean
        Public Property IsThirdPartySickPay As Boolean
        Public Property OtherLine1 As String
        Public Property OtherAmtLine1 As String
        Public Property OtherLine2 As String
        Public Property OtherAmtLine2 As String
        Public Property OtherLine3 As String
        Public Property OtherAmtLine3 As String
        Public Property StateCode1 As String
        Public Property StateCode2 As String
        Public Property StateId1 As String
        Public Property StateId2 As String
        Public Property StateWages1 As String
        Public Property StateWages2 As String
        Public Property StateIncome1 As String
        Public Property StateIncome2 As String
        Public Property LocalWages1 As String
        Public Property LocalWages2 As String
        Public Property LocalIncome1 As String
        Public Property LocalIncome2 As String
        Public Property LocalityName1 As String
        Public Property LocalityName2 As String
        Public Property IsVoid As Boolean
        Public Property Fw2Instruction As String = "iw2-w3-w2c-w3c.pdf"

        ''' <summary>
        ''' The social security wage base of tax year 2018 (box 3 at most).
        ''' </summary>
        Public Property SocalWagesAmount As Double = 128400

        Public ReadOnly Property SocialWages As String
            Get
                ' Rebuilt from SocalWagesAmount on every read, so changing the wage base changes
                ' this display text too.
                Return ValidationList.FormatNumber(SocalWagesAmount, True)
            End Get
        End Property

        ''' <summary>
        ''' The most social security tax (box 4): 6.2% of the wage base.
        ''' </summary>
        Public ReadOnly Property SocialTaxAmount As Double
            Get
                ' 128400 × 0.062 gives 7960.8, which Math.Round keeps at two decimals; the value
                ' follows any change to SocalWagesAmount.
                Return Math.Round(SocalWagesAmount * 0.062, 2)
            End Get
        End Property

        Public ReadOnly Property SocialTax As String
            Get
                Return ValidationList.FormatNumber(SocialTaxAmount, True)
            End Get
        End Property

        ''' <summary>
        ''' Loads the employee with the W-2 form whose ClientId is trans into DtTax.
        ''' </summary>
        Public Sub RetrieveTaxData(ByVal recipientId As Integer, ByVal filerId As Integer, ByVal trans As String)
            ' trans is bound as @ClientId alongside the employee and payer ids, and the resulting
            ' table replaces DtTax whole.
            DtTax = GetTable(QueryBuilder.GetTaxDataW2(), {New SQLiteParameter("@RecipientId", recipientId),
                                                           New SQLiteParameter("@FilerId", filerId),
                                                           New SQLiteParameter("@ClientId", trans)})
        End Sub

        ''' <summary>
        ''' Inserts the form (next free ClientId of the employee) when TransId is empty, else updates
        ''' it. Returns an empty dictionary.
        ''' </summary>
        Public Function UpdateTaxData() As Dictionary(Of String, String)
            ' Whether this is an insert is decided before TransId is filled in, so the first save
            ' of a new form inserts and every later save of the same object updates; e.g. TransId
            ' "" becomes NewClientId("W-2") and InsertW2 runs.
            Dim isNew = String.IsNullOrEmpty(TransId)
            If isNew Then TransId = NewClientId("W-2")
            ' The order of this array must match QueryBuilder.W2FormColumns item by item, since
            ' parameters are paired by position; amount boxes go through Amount while codes,
            ' names, ids, the three check boxes and IsVoid are bound as they are.
            Dim values As Object() = {ControlNo, Amount(Wages), Amount(FedIncomeTWH), Amount(SSWages), Amount(SSTWH),
                Amount(MedicareWagesTips), Amount(MedicareTWH), Amount(SSTips), Amount(AllocatedTips), VerificationCode,
                Amount(DependentCareBenefits), Amount(NonqualifiedPlans), CodeA, CodeB, CodeC, CodeD, Amount(AmtA),
                Amount(AmtB), Amount(AmtC), Amount(AmtD), IsStatutoryEmployee, IsRetirementPlan, IsThirdPartySickPay,
                OtherLine1, Amount(OtherAmtLine1), OtherLine2, Amount(OtherAmtLine2), OtherLine3, Amount(OtherAmtLine3),
                StateCode1, StateCode2, StateId1, StateId2, Amount(StateWages1), Amount(StateWages2), Amount(StateIncome1),
                Amount(StateIncome2), Amount(LocalWages1), Amount(LocalWages2), Amount(LocalIncome1), Amount(LocalIncome2),
                LocalityName1, LocalityName2, IsVoid}
            ' Each column name becomes the parameter name with an @ prefix and takes values(i) at
            ' the same index; a column list longer than the array would throw
            ' IndexOutOfRangeException.
            Dim parameters = QueryBuilder.W2FormColumns.Select(Function(column, i) New SQLiteParameter("@" & column, values(i))).ToList()
            ' The key parameters are added after the column ones; the filer id and tax year come
            ' from the base view model, not from this form's boxes.
            parameters.AddRange({New SQLiteParameter("@RecipientId", RecipientId),
                                 New SQLiteParameter("@ClientId", TransId),
                                 New SQLiteParameter("@FilerId", currFilerId),
                                 New SQLiteParameter("@TaxYear", SoftwareTaxYear)})
            ' The same parameter list serves both statements; only the SQL text differs between
            ' insert and update.
            Execute(If(isNew, QueryBuilder.InsertW2(), QueryBuilder.UpdateW2()), parameters.ToArray())
            Return New Dictionary(Of String, String)
        End Function

        ''' <summary>
        ''' Deletes the form RecipientId/TransId.
        ''' </summary>
        Public Sub Delete()
            ' Uses the same "W-2" form type text that UpdateTaxData passes to NewClientId.
            DeleteForm("W-2")
        End Sub

    End Class

End Namespace
