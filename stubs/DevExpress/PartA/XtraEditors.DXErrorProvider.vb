' Stand-in for DevExpress DevExpress.XtraEditors.DXErrorProvider (no part of DevExpress): written from the calls of the Entries program.
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace DevExpress.XtraEditors.DXErrorProvider
    ''' <summary>
    ''' Compares each registered control's value against its condition rule and marks the failing
    ''' controls through a WinForms ErrorProvider whose icon never blinks, keeping the failures in a
    ''' list that GetInvalidControls exposes.
    ''' </summary>
    Public Enum ConditionOperator
        None = 0
        Equals = 1
        NotEquals = 2
        Between = 3
        NotBetween = 4
        Less = 5
        Greater = 6
        GreaterOrEqual = 7
        LessOrEqual = 8
        BeginsWith = 9
        EndsWith = 10
        Contains = 11
        NotContains = 12
        [Like] = 13
        NotLike = 14
        IsBlank = 15
        IsNotBlank = 16
    End Enum

    Public MustInherit Class ValidationRule
        Public Property ErrorText As String = ""
        Public MustOverride Function Validate(control As Control, value As Object) As Boolean
    End Class

    ' A rule comparing a control's value with Value1 (and Value2) by ConditionOperator.
    Public Class ConditionValidationRule
        Inherits ValidationRule
        Public Property ConditionOperator As ConditionOperator
        Public Property Value1 As Object
        Public Property Value2 As Object
        Public Property CaseSensitive As Boolean
        Private Shared Function IsBlank(value As Object) As Boolean
            Return value Is Nothing OrElse IsDBNull(value) OrElse Convert.ToString(value).Trim() = ""
        End Function
        ' Numbers and dates compare as such, anything else as text; Nothing when they cannot be compared.
        Private Function Compare(value As Object, other As Object) As Integer?
            If IsBlank(value) OrElse other Is Nothing Then Return Nothing
            Dim ma, mb As Decimal
            If Decimal.TryParse(Convert.ToString(value), ma) AndAlso Decimal.TryParse(Convert.ToString(other), mb) Then Return ma.CompareTo(mb)
            If TypeOf value Is Date AndAlso TypeOf other Is Date Then Return CDate(value).CompareTo(CDate(other))
            Return String.Compare(Convert.ToString(value), Convert.ToString(other), Not CaseSensitive)
        End Function
        Private Function Text(value As Object) As String
            Dim ms As String = If(IsBlank(value), "", Convert.ToString(value))
            Return If(CaseSensitive, ms, ms.ToUpperInvariant())
        End Function
        Public Overrides Function Validate(control As Control, value As Object) As Boolean
            Dim mc As Integer? = Compare(value, Value1)
            Select Case ConditionOperator
                Case ConditionOperator.IsNotBlank : Return Not IsBlank(value)
                Case ConditionOperator.IsBlank : Return IsBlank(value)
                Case ConditionOperator.Equals : Return mc.HasValue AndAlso mc.Value = 0
                Case ConditionOperator.NotEquals : Return Not (mc.HasValue AndAlso mc.Value = 0)
                Case ConditionOperator.Greater : Return mc.HasValue AndAlso mc.Value > 0
                Case ConditionOperator.GreaterOrEqual : Return mc.HasValue AndAlso mc.Value >= 0
                Case ConditionOperator.Less : Return mc.HasValue AndAlso mc.Value < 0
                Case ConditionOperator.LessOrEqual : Return mc.HasValue AndAlso mc.Value <= 0
                Case ConditionOperator.Between, ConditionOperator.NotBetween
                    Dim mc2 As Integer? = Compare(value, Value2)
                    Dim min As Boolean = mc.HasValue AndAlso mc2.HasValue AndAlso mc.Value >= 0 AndAlso mc2.Value <= 0
                    Return min = (ConditionOperator = ConditionOperator.Between)
                Case ConditionOperator.BeginsWith : Return Text(value).StartsWith(Text(Value1))
                Case ConditionOperator.EndsWith : Return Text(value).EndsWith(Text(Value1))
                Case ConditionOperator.Contains : Return Text(value).Contains(Text(Value1))
                Case ConditionOperator.NotContains : Return Not Text(value).Contains(Text(Value1))
                Case ConditionOperator.Like, ConditionOperator.NotLike
                    Dim mlike As Boolean = Text(value) Like Text(Value1).Replace("%", "*").Replace("_", "?")
                    Return mlike = (ConditionOperator = ConditionOperator.Like)
                Case Else : Return True
            End Select
        End Function
    End Class

    ' Holds a rule per control; Validate checks each control's value (EditValue when it has one, else Text) and marks the failures.
    Public Class DXValidationProvider
        Inherits Component
        Implements ISupportInitialize
        Private ReadOnly mRules As New Dictionary(Of Control, ValidationRule)
        Private ReadOnly mInvalid As New List(Of Control)
        Private ReadOnly mErrors As New ErrorProvider With {.BlinkStyle = ErrorBlinkStyle.NeverBlink}
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Sub SetValidationRule(control As Control, rule As ValidationRule)
            If control Is Nothing Then Return
            If rule Is Nothing Then mRules.Remove(control) Else mRules(control) = rule
        End Sub
        Public Function GetValidationRule(control As Control) As ValidationRule
            Dim mrule As ValidationRule = Nothing
            mRules.TryGetValue(control, mrule)
            Return mrule
        End Function
        Public Shared Function GetValue(control As Control) As Object
            Dim mprop = control.GetType().GetProperty("EditValue")
            Return If(mprop IsNot Nothing, mprop.GetValue(control, Nothing), control.Text)
        End Function
        Public Function Validate() As Boolean
            Dim mok As Boolean = True
            For Each mcontrol In mRules.Keys.ToArray()
                If Not Validate(mcontrol) Then mok = False
            Next
            Return mok
        End Function
        Public Function Validate(control As Control) As Boolean
            Dim mrule As ValidationRule = GetValidationRule(control)
            If mrule Is Nothing Then Return True
            Dim mok As Boolean = mrule.Validate(control, GetValue(control))
            mInvalid.Remove(control)
            If Not mok Then mInvalid.Add(control)
            mErrors.SetError(control, If(mok, "", mrule.ErrorText))
            Return mok
        End Function
        Public Function GetInvalidControls() As IList(Of Control)
            Return mInvalid.AsReadOnly()
        End Function
        Public Sub RemoveControlError(control As Control)
            mInvalid.Remove(control)
            mErrors.SetError(control, "")
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then mErrors.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace
