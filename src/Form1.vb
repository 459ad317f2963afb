Public Class Form1
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Every value ends with vbCrLf, so the split in Button2_Click yields a trailing empty
        ' line, which is dropped there.
        TextBox3.Text = "38" & vbCrLf
        TextBox3.Text = TextBox3.Text & "37" & vbCrLf
        TextBox3.Text = TextBox3.Text & "26" & vbCrLf
        TextBox3.Text = TextBox3.Text & "26" & vbCrLf
        TextBox3.Text = TextBox3.Text & "31" & vbCrLf
        TextBox3.Text = TextBox3.Text & "44" & vbCrLf
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim I As Integer 'Общий счётчик
        Dim I3 As Integer ' Количество чисел во входной строке
        Dim LLines() As String 'Массив строк чисел

        Dim NumberA, NumberB As Integer


        'Поступил запрос на вычисление вероятности выборки

        'Собираем всё в массив чисел 
        Dim SamplingNumbers(9999) As Integer
        Dim PairSum As Integer
        ' Up to three trailing empty lines are dropped below; an empty line elsewhere fails the
        ' numeric check.
        LLines = Split(Replace(TextBox3.Text, vbCrLf, vbLf), vbLf)
        I3 = UBound(LLines) + 1
        If I3 < 2 Then
            TextBox5.Text = "At least two numbers must be entered"
            Exit Sub
        End If
        'Удаляем пустую строку
        If Len(LLines(I3 - 1)) < 1 Then I3 = I3 - 1
        If I3 < 2 Then
            TextBox5.Text = "At least two numbers must be entered"
            Exit Sub
        End If
        If Len(LLines(I3 - 1)) < 1 Then I3 = I3 - 1
        TextBox5.Text = I3.ToString
        If I3 < 2 Then
            TextBox5.Text = "At least two numbers must be entered"
            Exit Sub
        End If        'Удаляем пустую строку
        If Len(LLines(I3 - 1)) < 1 Then I3 = I3 - 1
        TextBox5.Text = I3.ToString
        If I3 < 2 Then
            TextBox5.Text = "At least two numbers must be entered"
            Exit Sub
        End If

        'Собираем всё в массив чисел 
        For I = 1 To I3
            If IsNumeric(LLines(I - 1)) Then
            Else
                TextBox5.Text = "String number " & I.ToString & " - is not a number"
                Exit Sub
            End If
            ' Numbers occupy indices 1..I3 and index 0 stays unused. Conversion to Integer rounds
            ' a fractional entry.
            SamplingNumbers(I) = LLines(I - 1)
            If SamplingNumbers(I) < 0 Then
                TextBox5.Text = "String number " & I.ToString & " - is less then 0"
                Exit Sub
            End If
            If SamplingNumbers(I) > 3000 Then
                TextBox5.Text = "String number " & I.ToString & " - is more than 3000"
                Exit Sub
            End If
        Next I


        TextBox5.Text = ""
        'O.K.
        For I = 1 To I3 - 1
            ' Ljambda is the average of the pair: 38 and 37 give 37.5, with an observed gap of 1.
            PairSum = SamplingNumbers(I) + SamplingNumbers(I + 1)
            Ljambda = PairSum / 2
            ' MyPuasson must run after Ljambda is set, as it fills P from that value.
            Dim SummAB As Double = 0
            'Вычисляем формируем и вычисляем Пуассоновский массив
            MyPuasson()
            'Максимальное значение настраивается 

            For NumberA = 0 To (2 * Ljambda) + 100
                ' Both counts run from 0 to 2*Ljambda + 100, as in Button3_Click, so that the sum
                ' is complete.
                For NumberB = 0 To (2 * Ljambda) + 100
                    ' The sum is P(|X-Y| <= observed gap) for two independent Poisson counts with
                    ' mean Ljambda.
                    If Math.Abs(NumberA - NumberB) <= Math.Abs(SamplingNumbers(I) - SamplingNumbers(I + 1)) Then
                        SummAB = SummAB + P(NumberA) * P(NumberB)
                    End If
                Next
            Next
            TextBox5.Text = TextBox5.Text & SummAB.ToString & vbCrLf
        Next
    End Sub
    Public Sub MyPuasson()
        ' P(L) = P(L-1)*Ljambda/L fills all 11112 entries, carried in logarithms so that
        ' Exp(-Ljambda) cannot underflow to 0 for large Ljambda.
        Dim LogP As Double = -Ljambda
        P(0) = Math.Exp(LogP)
        Dim L As Integer = 0
        For L = 1 To 11111
            LogP = LogP + Math.Log(Ljambda / L)
            P(L) = Math.Exp(LogP)
        Next
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        TextBox5.Text = ""

        'Поступил запрос на вычисление дифференциальной функции распределения модуля разности двух отсчётов
        'Vars
        'Собираем mean overall value
        If IsNumeric(TextBox7.Text) Then
        Else
            TextBox5.Text = "Non-numeric mean value entered"
            Exit Sub
        End If
        Ljambda = TextBox7.Text
        If Ljambda > 0 Then
        Else
            TextBox5.Text = "Mean value must be positive"
            Exit Sub
        End If
        ' The loops below read P up to index 2*Ljambda + 100.
        If (2 * Ljambda) + 100 > UBound(P) Then
            TextBox5.Text = "Mean value must not exceed 5505.5"
            Exit Sub
        End If
        Dim StrStrng1 As New System.Text.StringBuilder("")
        Dim Rasv(39999) As Double
        Dim Diff As Double
        Dim RasSumm As Double
        Dim Pv1 As Double
        Dim I As Integer
        Dim J As Integer

        'Формируем и вычисляем Пуассоновский массив
        MyPuasson()

        Pv1 = 0
        For I = 0 To 39999
            Rasv(I) = 0
        Next
        'Первый и второй цикл подсчитывает вероятности всех разностей от 0 до 2 лямда + 100 - чтобы цикл срабатывал всегда корректно
        For I = 0 To ((2 * Ljambda) + 100)
            For J = 0 To ((2 * Ljambda) + 100)
                Pv1 = P(I) * P(J)
                Diff = Math.Abs(I - J)
                Rasv(Diff) = Rasv(Diff) + Pv1

            Next
        Next
        'Следующий контур является подсчётом суммы вероятностей для всех Ok или меньших разностей
        For I = 0 To ((2 * Ljambda) + 100)
            RasSumm = 0
            ' Each output line is "d F(d)" with F(d) = P(|X-Y| <= d).
            For J = 0 To I
                RasSumm = RasSumm + Rasv(J)
            Next
            StrStrng1.Append(I.ToString & " " & RasSumm.ToString & vbCrLf)
        Next
        TextBox5.Text = StrStrng1.ToString
    End Sub
End Class
