' Scales a bound number by a percentage passed as a Double parameter, clamped to 0–100 first.
' Integer and Double values have separate overloads so the result keeps the input's type.
' Conversion back is not supported.
Imports System.Globalization
Imports System.Windows
Imports System.Windows.Data

Namespace Converters
Public Class PercentValueConverter
    Implements IValueConverter

    Public Function Convert(value As Object, targetType As System.Type, parameter As Object, culture As System.Globalization.CultureInfo) As Object Implements System.Windows.Data.IValueConverter.Convert
        ' A parameter that is not already a Double skips both branches and reaches the exception.
        ' A plain string from XAML is one example.
        If TypeOf value Is Integer AndAlso TypeOf parameter Is Double Then
            Return FormatPercent(CType(value, Integer), parameter)
        ElseIf TypeOf value Is Double AndAlso TypeOf parameter Is Double Then
            Return FormatPercent(CType(value, Double), parameter)
        End If

        Throw New InvalidOperationException("PercentValueConverter can only be used with an Integer value and a Double parameter")
    End Function

    Private Function FormatPercent(value As Double, dbTarget As Double) As Double
        Return ValueDeterminePercent(value / 100, dbTarget / 100)
    End Function

    Private Function FormatPercent(value As Integer, dbTarget As Double) As Integer
        ' Dividing an Integer by 100 gives a Double, and CType then rounds to even. For example,
        ' value 250 with parameter 100.0 gives 2.5, which returns 2.
        Return CType(ValueDeterminePercent(value / 100, dbTarget / 100), Integer)
    End Function

    Private Function ValueDeterminePercent(iValue As Double, dbTarget As Double) As Double
        ' The value was already divided by 100. So value 200 with parameter 50.0 gives 2 * 0.5 =
        ' 1, and a parameter of 150.0 is treated as 1.0.
        Return iValue * Math.Max(Math.Min(dbTarget, 1.0), 0.0)
    End Function

    Public Function ConvertBack(value As Object, targetType As System.Type, parameter As Object, culture As System.Globalization.CultureInfo) As Object Implements System.Windows.Data.IValueConverter.ConvertBack
        Throw New InvalidOperationException()
    End Function

End Class
End Namespace
