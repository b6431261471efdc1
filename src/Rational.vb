Public Class Rational                'Rational class for rational number representation
'Instance variables, the workhorses of the class
Private numerator As Integer
Private denominator As Integer

'Default constructor gives us mathematically legal values to represent
'the number one.
Public Sub New()        'Default constructor
   ' One over one is already in lowest terms, so no Reduce call is needed.
   numerator = 1
   denominator = 1
End Sub

'Main constructor
Public Sub New(ByVal num As Integer, ByVal denom As Integer)
numerator = num
denominator = denom
Reduce(Me) 'Keep fractions reduced to lowest terms
End Sub

'Main sub for setting values. This sub mimics the constructor
Public Sub SetRational(ByVal num As Integer, ByVal denom As Integer)
numerator = num
denominator = denom
Reduce(Me) 'Keep fractions reduced to lowest terms
End Sub

'Reduce the fraction represented by this rational into lowest terms
'gather sign data as the values are stored internally as integers, but
'may have negative values passed in by the user. Note, the denominator
'cannot be zero!
Private Sub Reduce(ByRef myRational As Rational)
Dim lowval As Integer
Dim highval As Integer
Dim sign As Integer

' Two negative parts multiply back to +1, so -6/-4 ends as 3/2. Afterwards only the numerator
' carries the sign, and the denominator is always left non-negative.
sign = 1 'Initialize sign to store later
'Find sign of rational number, numerator and denominator must be
'treated in the same manner as computations will have either no effect
'on the sign of the final value or a negative per negative will yield
'a positive value.
If Math.Abs(numerator) <> numerator Then
   sign = sign * -1 'Numerator negative, take note and fix
End If
If Math.Abs(denominator) <> denominator Then
   sign = sign * -1 'Denominator negative, take note and fix
End If
'Perform sign fix/removal
' If either part is Integer.MinValue, Math.Abs throws OverflowException before any reduction.
numerator = Math.Abs(numerator)
denominator = Math.Abs(denominator)

'determine which value is higher
If numerator > denominator Then
   highval = numerator
Else
   highval = denominator
End If

'now find the highest factor that can reduce the fraction, then reduce it
'some homework problems have suggested the first denominator should always
'be 2 (if both the numerator and denominator are even) then reduce the fraction
'by dividing both the numerator and denominator by 2. This method is not
'appropriate for very large factors as they will require an exhaustive effort,
'finding all factors of the numerator and denominator then finding the highest
'common factor (good luck to the student who figures out that algorithm).
'To reduce a fraction with factors such as those, begin with the highest
'possible factor which is the maximum(numerator, denominator). Find lowval
'the highest factor that we can divide by and reduce the fraction. First
'lowval is initialized that might represent the highest possible. It is
'decremented by one, on down
If highval > 0 Then 'finding the highest denominator
' Counting down from the larger term means the first common divisor found is the greatest. For 6/4
' the loop tries 6, 5, 4 and 3, then stops at 2, giving 3/2. A zero numerator stops at the
' denominator, so 0/5 becomes 0/1.
For lowval = highval To 1 Step -1 'now find the highest factor that can reduce the fraction
   If numerator Mod lowval = 0 And denominator Mod lowval = 0 Then
      Exit For
   End If
Next lowval
End If

'The reason this is in a try block and this one alone is to illustrate this
'unusual condition and how it can be handled.
Try
   'Perform the reduction by dividing numerator and denominator by lowval
   numerator = numerator \ lowval
   denominator = denominator \ lowval
Catch e As System.DivideByZeroException
   ' Only 0/0 gets here. Both parts are zero, so the loop is skipped and lowval keeps its default
   ' of 0.
   Throw New Exception("Divide by Zero Error in" & ControlChars.CrLf & "class Rational method Reduce(Rational)" & ControlChars.CrLf & "numerator = " & numerator & "  denominator = " & denominator)
End Try
'Restore the sign of the number represented
numerator = numerator * sign
End Sub

'This bank of methods represent basic math functions that
'Add, Subtract, Multiply, and Divide rationals. They use
'a cross-multiply methodology to reach their results.
Public Sub AddRational(ByVal One As Rational, ByVal Two As Rational)
' These are products of Integer terms, so large values can exceed the Integer range before Reduce
' sees them.
numerator = One.numerator * Two.denominator + One.denominator * Two.numerator
denominator = One.denominator * Two.denominator
Reduce(Me)
End Sub
Public Sub SubRational(ByVal One As Rational, ByVal Two As Rational)
numerator = One.numerator * Two.denominator - One.denominator * Two.numerator
denominator = One.denominator * Two.denominator
Reduce(Me)
End Sub
Public Sub MulRational(ByVal One As Rational, ByVal Two As Rational)
numerator = One.numerator * Two.numerator
denominator = One.denominator * Two.denominator
Reduce(Me)
End Sub
Public Sub DivRational(ByVal One As Rational, ByVal Two As Rational)
numerator = One.numerator * Two.denominator
' If Two is zero, the new denominator is zero. If One is also zero, Reduce raises the 0/0 error.
denominator = One.denominator * Two.numerator
Reduce(Me)
End Sub

'This method converts the rational number into a string
Public Function StringRational() As String
' The sign always sits on the numerator, so a negative value prints as "-3/2", never "3/-2".
Return numerator & "/" & Convert.ToString(denominator)
End Function

'This method converts the rational number into a double value
Public Function DoubleRational() As Double
Try
   Return numerator / denominator
Catch e As System.DivideByZeroException
   Throw New Exception("Divide by Zero Error in" & ControlChars.CrLf & "class Rational method DoubleRational()")
End Try
End Function

'Read only properties, so the user cannot manually change the denominator or numerator
'to a value the rational class cannot safely deal with.
Public ReadOnly Property num() As Integer
   Get
      Return numerator
   End Get
End Property
Public ReadOnly Property denom() As Integer
   Get
      Return denominator
   End Get
End Property

End Class 'end of class Rational
