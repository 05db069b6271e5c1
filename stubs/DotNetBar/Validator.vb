' Stands in for the DevComponents control library: input validation and focus highlighting.
Imports System.ComponentModel
Imports System.Text.RegularExpressions

Namespace DotNetBar.Validator
    Public Enum eHighlightColor
        Red
        Green
    End Enum

    Public Enum eValidationType
        Manual
        OnTextChangedOrFocusLost
    End Enum

    Public MustInherit Class ValidatorBase
        Inherits Component
        Public Property ErrorMessage As String = ""
        Public Property HighlightColor As eHighlightColor
        Public MustOverride Function Validate(input As Control) As Boolean
    End Class

    Public Class RegularExpressionValidator
        Inherits ValidatorBase
        Public Property EmptyValueIsValid As Boolean
        Public Property ValidationExpression As String

        Public Overrides Function Validate(input As Control) As Boolean
            If input.Text = "" AndAlso EmptyValueIsValid Then Return True
            Return Regex.IsMatch(input.Text, If(ValidationExpression, ""))
        End Function
    End Class

    Public Class RequiredFieldValidator
        Inherits ValidatorBase

        Public Sub New()
        End Sub

        Public Sub New(errorMessage As String)
            Me.ErrorMessage = errorMessage
        End Sub

        Public Overrides Function Validate(input As Control) As Boolean
            Return input.Text.Trim() <> ""
        End Function
    End Class

    Public Class CompareValidator
        Inherits ValidatorBase
        Public Property ControlToCompare As Control

        Public Overrides Function Validate(input As Control) As Boolean
            Return ControlToCompare Is Nothing OrElse input.Text = ControlToCompare.Text
        End Function
    End Class

    Public Class RangeValidator
        Inherits ValidatorBase
        Public Property MinimumValue As String = ""
        Public Property MaximumValue As String = ""

        Public Overrides Function Validate(input As Control) As Boolean
            Dim value, limit As Double
            If Not Double.TryParse(input.Text, value) Then Return False
            If Double.TryParse(MinimumValue, limit) AndAlso value < limit Then Return False
            Return Not (Double.TryParse(MaximumValue, limit) AndAlso value > limit)
        End Function
    End Class

    ' Checks each control with its validator as ValidationType says (on text change and on leaving,
    ' where a failure keeps the focus) and shows the ErrorMessage through the ErrorProvider.
    Public Class SuperValidator
        Inherits Component

        Private ReadOnly rules As New Dictionary(Of Control, ValidatorBase)

        Public Property ContainerControl As Control
        Public Property ErrorProvider As ErrorProvider
        ''' <summary>
        ''' Highlighter is never read in this stub, so failing fields only get the ErrorProvider
        ''' icon; the library also highlights them with the validator's HighlightColor.
        ''' </summary>
        Public Property Highlighter As Highlighter
        Public Property LicenseKey As String
        Public Property ValidationType As eValidationType

        Public Sub SetValidator1(input As Control, validator As ValidatorBase)
            If Not rules.ContainsKey(input) Then
                AddHandler input.TextChanged, AddressOf OnInputTextChanged
                AddHandler input.Validating, AddressOf OnInputValidating
            End If
            rules(input) = validator
        End Sub

        ' Checks all controls and shows their errors; True when all are valid.
        Public Function Validate() As Boolean
            Dim valid = True
            For Each input As Control In rules.Keys
                valid = Check(input) And valid
            Next
            Return valid
        End Function

        Private Function Check(input As Control) As Boolean
            Dim valid = rules(input).Validate(input)
            If ErrorProvider IsNot Nothing Then ErrorProvider.SetError(input, If(valid, "", rules(input).ErrorMessage))
            Return valid
        End Function

        Private Sub OnInputTextChanged(sender As Object, e As EventArgs)
            If ValidationType = eValidationType.OnTextChangedOrFocusLost Then Check(DirectCast(sender, Control))
        End Sub

        ' Only the field that has the focus is losing it: Mono's Form.Close raises Validating for every
        ' field, where Windows Forms checks the active one only.
        Private Sub OnInputValidating(sender As Object, e As CancelEventArgs)
            Dim input = DirectCast(sender, Control)
            If ValidationType = eValidationType.OnTextChangedOrFocusLost AndAlso input.Focused AndAlso Not Check(input) Then e.Cancel = True
        End Sub
    End Class

    ' Tints a control's back colour while it has the focus.
    Public Class Highlighter
        Inherits Component

        Public Property ContainerControl As Control
        Public Property FocusHighlightColor As eHighlightColor
        Public Property LicenseKey As String

        Public Sub SetHighlightOnFocus(input As Control, highlight As Boolean)
            If Not highlight Then Return
            Dim back As Color
            AddHandler input.Enter, Sub()
                                        back = input.BackColor
                                        input.BackColor = If(FocusHighlightColor = eHighlightColor.Green, Color.Honeydew, Color.MistyRose)
                                    End Sub
            AddHandler input.Leave, Sub() input.BackColor = back
        End Sub
    End Class
End Namespace
