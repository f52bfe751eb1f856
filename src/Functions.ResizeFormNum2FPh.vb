Imports System.IO

Partial Module Functions

    ''' <summary>
    ''' Изменение размеров формы в соответствии под разрешение экрана
    ''' </summary>
    ''' <param name="F">Для какой формы делать изменения</param>
    ''' <param name="RealWidth">Ширина формы, на которой разрабатывался интерфейс</param>
    ''' <param name="RealHeight">Высота формы, на которой разрабатывался интерфейс</param>
    ''' <param name="Font">Менять ли шрифт</param>
    ''' <returns>Возвращает множитель размеров</returns>
    Public Function ResizeForm(F As Form, RealWidth As Short, RealHeight As Short, Font As Boolean) As Single
        ' X and Y stay 0 unless the screen's working area is smaller than the design size, so 0
        ' means no shrinking is needed on that axis.
        Dim X, Y, K As Single

        X = 0
        Y = 0
        K = 1
        Dim ScreenSize = My.Computer.Screen.WorkingArea.Size

        If ScreenSize.Width < RealWidth Then
            X = ScreenSize.Width / RealWidth
        End If

        If ScreenSize.Height < RealHeight Then
            Y = ScreenSize.Height / RealHeight
        End If

        If X = 0 AndAlso Y = 0 Then Return K ' изменения не нужны

        If Y = 0 Then
            K = X
        ElseIf X = 0 Then
            K = Y
        Else
            ' When both axes are too small, the smaller ratio is used so the form fits both ways.
            ' Example: a 1600x900 design on a 1280x720 working area gives X = Y = 0.8, so K = 0.8.
            K = Math.Min(Y, X)
        End If

        Dim sfSize As New SizeF(K, K)
        F.Scale(sfSize)
        If X > 0 Then
            F.Width = CInt(RealWidth * K)
        End If
        If Y > 0 Then
            F.Height = CInt(RealHeight * K)
        End If

        ' Only the form's child controls get scaled fonts; the form's own Font is left as it is.
        If Font Then
            For Each C As Control In F.Controls
                ResizeFont(C, K)
            Next
        End If
        Return K
    End Function

    ''' <summary>
    ''' Изменение размера шрифта
    ''' </summary>
    ''' <param name="C">Контрол, шрифт которого надо изменить</param>
    ''' <param name="K">Коэффициент увеличения/уменьшения размеров</param>
    ''' <remarks>Вызывается из ResizeForm</remarks>
    Private Sub ResizeFont(ByRef C As Control, K As Single)
        ' Children are handled before the control itself, and the recursion reaches every nested
        ' level.
        If C.HasChildren Then
            For Each Cc As Control In C.Controls
                ResizeFont(Cc, K)
            Next
        End If
        C.Font = New Font(C.Font.FontFamily, C.Font.Size * K, C.Font.Style, C.Font.Unit)
    End Sub

    ''' <summary>
    ''' Преобразование числа из 2-байтового формата Floating Point с 10-битной мантиссой (1 бит знака, 5 бит показателя, 10 бит мантиссы)
    ''' </summary>
    ''' <param name="FPh">2-байтовое число</param>
    ''' <returns>Число</returns>
    Public Function FPh2Num(FPh As UShort) As Decimal
        ' 32768 is the sign bit alone, so both zero encodings give 0.
        If FPh = 0 OrElse FPh = 32768 Then Return 0

        Dim E As Byte, M As Decimal, S As Byte
        If (FPh And 32768) <> 0 Then S = 1

        ' Bits 10 to 14 hold the exponent, stored with a bias of 15.
        For n As Integer = 10 To 14
            If (FPh And 2 ^ n) <> 0 Then E += 2 ^ (n - 10)
        Next

        ' Bit 9 weighs 1/2 and bit 0 weighs 1/1024; the implicit leading 1 is added in the result.
        ' Example: 0x3C00 has E = 15 and M = 0, giving 1, and 0xC000 gives -2.
        For n As Integer = 9 To 0 Step -1
            If (FPh And 2 ^ n) <> 0 Then M += (2 ^ (n - 10))
        Next

        Return ((-1) ^ S) * 2 ^ (E - 15) * (1 + M)
    End Function

    ''' <summary>
    ''' Преобразование числа в 2-байтовый формат Floating Point с 10-битной мантиссой (1 бит знака, 5 бит показателя, 10 бит мантиссы)
    ''' </summary>
    ''' <param name="N">Число</param>
    ''' <returns>2-байтовое число</returns>
    Public Function Num2FPh(N As Decimal) As UShort
        If N = 0 Then Return 0
        Dim S As String = "0"
        If N < 0 Then S = "1"

        Dim E As String ' показатель
        Dim M As UShort
        Dim sMantis As String ' мантисса
        Dim Z As Decimal ' десятичная часть
        Dim s10, s2 As String ' целая и десятичная части в двоичном виде
        Dim eShift As Short ' сдвиг запятой
        Dim eBin As Byte ' показатель со смещением 15
        Dim z16 As UShort

        s2 = ""
        If Int(Math.Abs(N)) = 0 Then
            s2 = "0"
        Else
            ' The integer part must fit in UShort, otherwise this assignment throws
            ' OverflowException; the bits are then written without leading zeros.
            z16 = Int(Math.Abs(N))
            For i As Integer = 15 To 0 Step -1
                If (z16 And 2 ^ i) Then
                    s2 += "1"
                ElseIf s2.Contains("1") Then
                    s2 += "0"
                End If
            Next
        End If

        s10 = ""
        Z = Math.Abs(N) - Int(Math.Abs(N))
        ' Fraction bits are produced until 10 bits follow the leading 1; the remaining bits are
        ' cut off, not rounded.
        While Z <> 0
            Z *= 2
            If Z >= 1 Then
                s10 += "1"
                Z -= 1
            Else
                s10 += "0"
            End If

            If s2 = "0" Then
                If s10.Contains("1") _
                AndAlso s10.Length > s10.IndexOf("1") + 10 Then Exit While
            Else
                If (s2 + s10).Length > 10 Then Exit While
            End If
        End While

        If s2 = "0" Then
            ' With no integer part, the exponent is minus the position of the first 1 after the
            ' point. Example: 0.5 gives s10 = "1", eShift = -1 and eBin = 14.
            eShift = -(s10.IndexOf("1") + 1)
        Else
            eShift = s2.Length - 1
        End If
        ' eBin is a Byte, so a value below 2^-15 makes this conversion throw OverflowException.
        eBin = eShift + 15
        E = ""
        For i As Integer = 4 To 0 Step -1
            If eBin And 2 ^ i Then
                E += "1"
            Else
                E += "0"
            End If
        Next

        ' The leading 1 is implicit and dropped, and the rest is padded to 10 bits. Example: 5.25
        ' = 101.01 in binary gives eBin = 17 and mantissa 0101000000, so the result is 0x4540.
        sMantis = (s2 + s10).Substring((s2 + s10).IndexOf("1") + 1)
        For i As Integer = sMantis.Length + 1 To 10
            sMantis += "0"
        Next

        Dim sFP As String = S + E + sMantis
        ' Only the first 16 characters are read, so for large integer parts mantissa bits past the
        ' tenth are dropped.
        For i As Integer = 0 To 15
            If sFP(i) = "1" Then M += 2 ^ (15 - i)
        Next
        Return M
    End Function

    ''' <summary>
    ''' Функция, вставляющая троеточие в путь к файлу после измерения
    ''' </summary>
    ''' <param name="Cntl">Контрол, на котором надо вставить троеточие</param>
    ''' <param name="Txt">Имя файла</param>
    ''' <returns>Укороченное до ширины контрола (с троеточием), либо исходное имя файла</returns>
    Public Function EllipsPath(Cntl As Control, Txt As String) As String
        If Txt Is Nothing Then Return ""
        If Txt = "" Then Return ""

        Dim szTxt As Size = TextRenderer.MeasureText(Txt, Cntl.Font)
        ' The usable area is the client rectangle minus the padding on both sides.
        Dim szScreen As Size = New Size(Cntl.ClientRectangle.Width - Cntl.Padding.Left - Cntl.Padding.Right,
                                        Cntl.ClientRectangle.Height - Cntl.Padding.Top - Cntl.Padding.Bottom)

        ' Если вписывается
        If szTxt.Width <= szScreen.Width Then Return Txt

        Dim Root As String = Path.GetPathRoot(Txt)
        Dim Dir As String = Root
        If Txt.Length > Root.Length Then Dir = Path.GetDirectoryName(Txt).Substring(Root.Length)
        Dim File As String = Path.GetFileName(Txt)

        ' Each pass halves the step L and tries the first N + L directory characters followed by
        ' "..."; a try that fits is kept and N grows, so SN ends as the longest tried prefix that
        ' fits.
        Dim L As Integer = Dir.Length, N As Integer = 0
        Dim SN As String = ""
        Do Until L <= 1 ' до одного символа
            L -= L / 2

            Dim Ot As Integer = N + L
            Dim La As Integer = Dir.Length
            Dim Z As String = Dir.Substring(0, Ot) & "..." & Dir.Substring(La)
            Z = Path.Combine(Path.Combine(Root, Z), File)

            szTxt = TextRenderer.MeasureText(Z, Cntl.Font)
            If szTxt.Width <= szScreen.Width Then
                N += L
                SN = Z
            End If
        Loop

        ' If no prefix fits, root\...\file is tried, then ...\file, which is returned even when it
        ' is still too wide.
        If N = 0 Then ' совсем ничего не влезло
            If Root.Length = 0 And Dir.Length = 0 Then
                SN = File
            Else
                SN = Path.Combine(Path.Combine(Root, "..."), File)

                szTxt = TextRenderer.MeasureText(SN, Cntl.Font)
                If szTxt.Width > szScreen.Width Then
                    SN = Path.Combine("...", File)
                End If
            End If
        End If

        Return SN
    End Function

    ''' <summary>
    ''' Преобразование двузначного года (YY) в четырехзначный(YYYY)
    ''' </summary>
    ''' <param name="YearIN">Исходный год</param>
    ''' <param name="Full">Возвращать ли полный год</param>
    ''' <returns>Номер года в формате YYYY (либо начало века, если Full = False)</returns>
    <DebuggerHidden()>
    Function GetYear(YearIN As Integer, Optional Full As Boolean = True) As Integer
        Dim CurYear As Integer
        Try
            CurYear = Now.Year ' Текущий год
            Dim Year2 As Integer = CurYear Mod 100 ' Две последние цифры года
            Dim YearIN2 As Integer = YearIN Mod 100 '

            ' Before 2023 every two-digit year maps into the 2000s.
            If CurYear < 2023 Then If Full Then Return 2000 + YearIN2 Else Return 2000

            ' Если две последние совпадают
            If Year2 = YearIN2 Then
                If Full Then Return CurYear ' Возвращаем текущий год
            End If
            ' Если входные две последние цифры БОЛЬШЕ текущих,
            ' то вычитаем сотню, а то будет будущий век
            If YearIN2 > Year2 Then
                CurYear -= 100
            End If

            ' Подстраиваем на нужный век
            CurYear -= Year2

            ' Если требуется полный год, то вернуть его
            If Full Then Return CurYear + YearIN2

        Catch ex As Exception
            ' Any failure falls back to the same mapping into the 2000s.
            If Full Then Return 2000 + YearIN Mod 100 Else Return 2000
        End Try
        ' With Full = False the start of the century is returned, 2000 or 1900 in the example
        ' above.
        Return CurYear
    End Function

End Module
