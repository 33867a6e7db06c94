''' <summary>
''' A Windows form where each of four buttons reads its own text box, parses it as a Single, rejects
''' values outside -10.0 to +10.0, scales the value to a Short and passes it to
''' Quicker.UserShare.UserSetReg_Short with register number 1 to 4. The fields is_try_ok and
''' temp_single carry the parse result between the steps of one click handler.
''' </summary>
Public Class Demo5

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Shared Sub Main()
        Application.Run(New Demo5)
    End Sub

    Private is_try_ok As Byte
    Private temp_single As Single

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Reset on every click so that an earlier failed parse does not block this one.
        is_try_ok = 1
        Try
            temp_single = Convert.ToSingle(Value1.Text)
        Catch
            is_try_ok = 0
            MsgBox("Wrong value !")
        End Try
        If is_try_ok = 0 Then Return
        If check_87024(temp_single) = 0 Then Return
        Quicker.UserShare.UserSetReg_Short(1, convert_87024(temp_single))
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        is_try_ok = 1
        Try
            temp_single = Convert.ToSingle(Value2.Text)
        Catch
            is_try_ok = 0
            MsgBox("Wrong value !")
        End Try
        If is_try_ok = 0 Then Return
        If check_87024(temp_single) = 0 Then Return
        Quicker.UserShare.UserSetReg_Short(2, convert_87024(temp_single))
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        is_try_ok = 1
        Try
            temp_single = Convert.ToSingle(Value3.Text)
        Catch
            is_try_ok = 0
            MsgBox("Wrong value !")
        End Try
        If is_try_ok = 0 Then Return
        If check_87024(temp_single) = 0 Then Return
        Quicker.UserShare.UserSetReg_Short(3, convert_87024(temp_single))
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        is_try_ok = 1
        Try
            temp_single = Convert.ToSingle(Value4.Text)
        Catch
            is_try_ok = 0
            MsgBox("Wrong value !")
        End Try
        If is_try_ok = 0 Then Return
        If check_87024(temp_single) = 0 Then Return
        Quicker.UserShare.UserSetReg_Short(4, convert_87024(temp_single))
    End Sub
    ''' <summary>
    ''' Returns 1 for values in the inclusive range and 0 otherwise, and callers stop on 0. A NaN
    ''' passes because both comparisons are false, and convert_87024's last branch then catches it.
    ''' </summary>
    Private Function check_87024(ByVal float_val As Single) As Byte
        If (float_val > 10.0) Or (float_val < -10.0) Then
            MsgBox("Value should be between -10.0 to +10.0 !")
            Return 0
        End If
        Return 1
    End Function
    ''' <summary>
    ''' Endpoints map exactly to 32767 and -32768. Values in between are scaled by 3276.7 or 3276.8
    ''' and rounded by Convert.ToInt16, so 2.5 gives 8191.75 and becomes 8192.
    ''' </summary>
    Private Function convert_87024(ByVal float_val As Single) As Short
        If float_val = 10.0 Then
            convert_87024 = Short.MaxValue
        ElseIf float_val = -10.0 Then
            convert_87024 = Short.MinValue
        ElseIf (float_val >= 0.0) And (float_val < 10.0) Then
            convert_87024 = Convert.ToInt16(float_val * 3276.7)
        ElseIf (float_val < 0.0) And (float_val > -10.0) Then
            convert_87024 = Convert.ToInt16(float_val * 3276.8)
        Else
            ' Reached only for NaN or out-of-range input, and writes 0.
            MsgBox("Value should be between -10.0 to +10.0 !")
            Return 0
        End If
    End Function

End Class
