''' <summary>
''' Checks the HEXtoDEC program: one test launches it under mono and finds its window title in the X
''' window tree, while the others set Form1's decimal N or hex H control and check the synced value
''' and bit strings.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub StartOpensMainWindow()
        Dim app = Process.Start("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "HEXtoDEC.exe") & """")
        Try
            ' Waiting lets the window appear; the process must still be running afterwards.
            Threading.Thread.Sleep(5000)
            Assert.False(app.HasExited)
            Dim windows = Process.Start(New ProcessStartInfo("xwininfo", "-root -tree") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Assert.Contains("""HEX to DEC ok!ufc""", windows.StandardOutput.ReadToEnd())
        Finally
            ' Kills the process even when an assertion fails.
            If Not app.HasExited Then app.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub DecimalToHex()
        Using form As New HEX_to_DEC.Form1
            form.N.Value = 200
            Assert.Equal("C8", form.H.Text)
            Assert.Equal("1100 1000", form.MSB.Text)
            ' LSB is the bit order reversed: 1100 1000 read backwards gives 0001 0011.
            Assert.Equal("0001 0011", form.LSB.Text)
        End Using
    End Sub

    <Fact>
    Public Sub HexToDecimal()
        Using form As New HEX_to_DEC.Form1
            form.H.Value = &H3F
            Assert.Equal(63D, form.N.Value)
            Assert.Equal("0011 1111", form.MSB.Text)
            Assert.Equal("1111 1100", form.LSB.Text)
        End Using
    End Sub

    <Fact>
    Public Sub BitsSetAndClearEveryPosition()
        Using form As New HEX_to_DEC.Form1
            ' 0xA5 and 0x5A are complements, so every bit is both set and cleared; each reads the
            ' same reversed, so MSB equals LSB.
            form.N.Value = &HA5
            Assert.Equal("1010 0101", form.MSB.Text)
            Assert.Equal("1010 0101", form.LSB.Text)
            form.N.Value = &H5A
            Assert.Equal("0101 1010", form.MSB.Text)
            Assert.Equal("0101 1010", form.LSB.Text)
        End Using
    End Sub

End Class
