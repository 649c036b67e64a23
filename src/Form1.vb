''' <summary>
''' Keeps H and N showing the same value and writes that value as eight binary digits into two
''' labels. Changing H copies its value to N and calls Bity. Changing N copies its value back to H,
''' whose handler then rebuilds the digits.
''' </summary>
Public Class Form1

    Dim B7 As String, B6 As String, B5 As String, B4 As String, B3 As String, B2 As String, B1 As String, B0 As String
    Dim N1 As Byte

    Private Sub H_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles H.ValueChanged
        N.Value = H.Value

        Bity()
    End Sub

    Private Sub N_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles N.ValueChanged
        H.Value = N.Value

    End Sub

    Private Sub Bity()

        B7 = "0"
        B6 = "0"
        B5 = "0"
        B4 = "0"
        B3 = "0"
        B2 = "0"
        B1 = "0"
        B0 = "0"

        ' Converting to Byte throws if N is negative or above 255.
        N1 = N.Value

        ' Each check subtracts the place value it sets, so 200 loses 128, then 64, leaving 8 for
        ' B3, giving 1100 1000.
        If N1 / 128 >= 1 Then
            N1 -= 128 : B7 = "1"
        End If

        If N1 / 64 >= 1 Then
            N1 -= 64 : B6 = "1"
        End If

        If N1 / 32 >= 1 Then
            N1 -= 32 : B5 = "1"
        End If

        If N1 / 16 >= 1 Then
            N1 -= 16 : B4 = "1"
        End If

        If N1 / 8 >= 1 Then
            N1 -= 8 : B3 = "1"
        End If

        If N1 / 4 >= 1 Then
            N1 -= 4 : B2 = "1"
        End If

        If N1 / 2 >= 1 Then
            N1 -= 2 : B1 = "1"
        End If

        If N1 >= 1 Then
            B0 = "1"
        End If

        ' LSB lists the same bits from the lowest up, so 200 shows 0001 0011.
        LSB.Text = B0 & B1 & B2 & B3 & " " & B4 & B5 & B6 & B7

        MSB.Text = B7 & B6 & B5 & B4 & " " & B3 & B2 & B1 & B0

    End Sub
End Class
