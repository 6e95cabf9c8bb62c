' Solves a 3x3 linear system with Cramer's rule and writes every intermediate value into display
' labels. Each coefficient and constant is typed into its own text box. Its TextChanged handler
' copies the text into mirror labels and calls Loeschen, so a result never stays on screen next to
' inputs that have since changed. The Start button parses all twelve inputs, refills the mirror
' labels and computes cofactors, the determinants D, Dx, Dy and Dz, and the quotients. The Clear
' button empties the inputs, and KeyPress handlers filter the keys typed into the first-column
' boxes and block typing into the result boxes.
Partial Public Class frmLinGS3x3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts every computed-value label back to its placeholder caption and empties the result
    ''' boxes. This is the "no valid result" state that btC_Click and every TextChanged handler
    ''' return the form to.
    ''' </summary>
    Private Sub Loeschen()
        lblD0.Text = "D"
        lblD1.Text = "D"
        lblD2.Text = "D"
        lblD3.Text = "D"
        lblDX0.Text = "Dx"
        lblDX1.Text = "Dx"
        lblDY0.Text = "Dy"
        lblDY1.Text = "Dy"
        lblDZ0.Text = "Dz"
        lblDZ1.Text = "Dz"
        lblAA110.Text = "A11"
        lblAA111.Text = "A11"
        lblAA112.Text = "A11"
        lblAA210.Text = "A21"
        lblAA211.Text = "A21"
        lblAA212.Text = "A21"
        lblAA310.Text = "A31"
        lblAA311.Text = "A31"
        lblAA312.Text = "A31"
        lblAA120.Text = "A12"
        lblAA121.Text = "A12"
        lblAA220.Text = "A22"
        lblAA221.Text = "A22"
        lblAA320.Text = "A32"
        lblAA321.Text = "A32"
        lblAA130.Text = "A13"
        lblAA131.Text = "A13"
        lblAA230.Text = "A23"
        lblAA231.Text = "A23"
        lblAA330.Text = "A33"
        lblAA331.Text = "A33"
        ' The result text boxes are emptied as well, because their KeyPress handlers swallow
        ' keystrokes and the user cannot clear them by typing.
        txtX.Text = ""
        txtY.Text = ""
        txtZ.Text = ""
        lblX.Text = "x"
        lblY.Text = "y"
        lblZ.Text = "z"
    End Sub
    ''' <summary>
    ''' Empties the nine coefficient boxes and the three constant boxes, then resets the results.
    ''' Each box whose text actually changes also fires its TextChanged handler, which mirrors the
    ''' empty text into its labels and calls Loeschen as well.
    ''' </summary>
    Private Sub btC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btC.Click
        txtA13.Text = ""
        txtA23.Text = ""
        txtA33.Text = ""
        txtA11.Text = ""
        txtA21.Text = ""
        txtA31.Text = ""
        txtA12.Text = ""
        txtA22.Text = ""
        txtA32.Text = ""
        txtA13.Text = ""
        txtA23.Text = ""
        txtA33.Text = ""
        txtB1.Text = ""
        txtB2.Text = ""
        txtB3.Text = ""
        Loeschen()
    End Sub
    Private Sub btHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btHelp.Click
        ' Only shows the help form and does not wait for it to close, so this form stays usable
        ' while help is open.
        frmHelp3x3.Show()
    End Sub
    ''' <summary>
    ''' Reads the system a·(x,y,z) = b, with the coefficients in the A boxes (row, column) and b in
    ''' the B boxes, and solves it by Cramer's rule. Any conversion failure jumps to Errorhandler
    ''' before a single result label is written, because all twelve CDbl calls come first.
    ''' </summary>
    Private Sub btStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStart.Click
        On Error GoTo Errorhandler
        'Matrix-Werte holen
        Dim zeile0spalte0, zeile0spalte1, zeile0spalte2, zeile0spalte3 As Double
        Dim zeile1spalte0, zeile1spalte1, zeile1spalte2, zeile1spalte3 As Double
        Dim zeile2spalte0, zeile2spalte1, zeile2spalte2, zeile2spalte3 As Double
        ' CDbl reads the text with the current culture, so the comma that the KeyPress handlers
        ' substitute for "." is a decimal separator only under a culture that uses the comma. Text
        ' such as "1-2" passes the key filter but still fails here with error 13.
        zeile0spalte0 = CDbl(txtA11.Text)
        zeile0spalte1 = CDbl(txtA12.Text)
        zeile0spalte2 = CDbl(txtA13.Text)
        zeile1spalte0 = CDbl(txtA21.Text)
        zeile1spalte1 = CDbl(txtA22.Text)
        zeile1spalte2 = CDbl(txtA23.Text)
        zeile2spalte0 = CDbl(txtA31.Text)
        zeile2spalte1 = CDbl(txtA32.Text)
        zeile2spalte2 = CDbl(txtA33.Text)
        zeile0spalte3 = CDbl(txtB1.Text)
        zeile1spalte3 = CDbl(txtB2.Text)
        zeile2spalte3 = CDbl(txtB3.Text)
        ' Refreshes the mirror labels from the boxes before any computed label is written, so the
        ' labels show the text that was just parsed.
        Matrix_Fuellen()
        Dim u00, u01, u02, u03 As Double
        Dim u10, u11, u12, u13 As Double
        Dim u20, u21, u22, u23 As Double
        Dim v00, v01, v02, v03 As Double
        Dim v10, v11, v12, v13 As Double
        Dim v20, v21, v22, v23 As Double
        Dim D As Double
        Dim Dx, Dy, Dz As Double
        ' u00, u01 and u02 are the cofactors C11, C21 and C31, the signed 2x2 minors of the first
        ' column. Example with rows (1,2,0), (3,4,0), (0,0,1): u00 = 4·1 − 0 = 4, u01 = −(2·1 − 0)
        ' = −2, u02 = 2·0 − 0·4 = 0.
        u00 = zeile1spalte1 * zeile2spalte2 - zeile1spalte2 * zeile2spalte1
        lblAA110.Text = u00
        lblAA111.Text = u00
        lblAA112.Text = u00

        u01 = -(zeile0spalte1 * zeile2spalte2 - zeile0spalte2 * zeile2spalte1)
        lblAA210.Text = u01
        lblAA211.Text = u01
        lblAA212.Text = u01

        u02 = zeile0spalte1 * zeile1spalte2 - zeile0spalte2 * zeile1spalte1
        lblAA310.Text = u02
        lblAA311.Text = u02
        lblAA312.Text = u02

        ' Expansion along the first column gives D = a11·C11 + a21·C21 + a31·C31. In the example
        ' that is 1·4 + 3·(−2) + 0·0 = −2.
        v00 = zeile0spalte0 * u00 + zeile1spalte0 * u01 + zeile2spalte0 * u02
        lblD0.Text = v00
        lblD1.Text = v00
        lblD2.Text = v00
        lblD3.Text = v00

        ' Dx reuses the same cofactors with b in place of the first column, because replacing that
        ' column leaves its cofactors unchanged. With b = (5,11,1): 5·4 + 11·(−2) + 1·0 = −2.
        v03 = zeile0spalte3 * u00 + zeile1spalte3 * u01 + zeile2spalte3 * u02
        lblDX0.Text = v03
        lblDX1.Text = v03

        ' u10, u11 and u12 are the cofactors C12, C22 and C32 of the second column. In the example
        ' they are −3, 1 and 0.
        u10 = -(zeile1spalte0 * zeile2spalte2 - zeile1spalte2 * zeile2spalte0)
        lblAA120.Text = u10
        lblAA121.Text = u10

        u11 = zeile0spalte0 * zeile2spalte2 - zeile0spalte2 * zeile2spalte0
        lblAA220.Text = u11
        lblAA221.Text = u11

        u12 = -(zeile0spalte0 * zeile1spalte2 - zeile0spalte2 * zeile1spalte0)
        lblAA320.Text = u12
        lblAA321.Text = u12

        ' Dy is b dotted with the second-column cofactors. In the example 5·(−3) + 11·1 + 1·0 =
        ' −4.
        v13 = zeile0spalte3 * u10 + zeile1spalte3 * u11 + zeile2spalte3 * u12
        lblDY0.Text = v13
        lblDY1.Text = v13

        ' u20, u21 and u22 are the cofactors C13, C23 and C33 of the third column. In the example
        ' they are 0, 0 and −2, so Dz = 1·(−2) = −2.
        u20 = zeile1spalte0 * zeile2spalte1 - zeile1spalte1 * zeile2spalte0
        lblAA130.Text = u20
        lblAA131.Text = u20

        u21 = -(zeile0spalte0 * zeile2spalte1 - zeile0spalte1 * zeile2spalte0)
        lblAA230.Text = u21
        lblAA231.Text = u21

        u22 = zeile0spalte0 * zeile1spalte1 - zeile0spalte1 * zeile1spalte0
        lblAA330.Text = u22
        lblAA331.Text = u22

        v23 = zeile0spalte3 * u20 + zeile1spalte3 * u21 + zeile2spalte3 * u22
        lblDZ0.Text = v23
        lblDZ1.Text = v23

        ' The test is exact: a nearly singular matrix whose D is tiny but not zero still gets
        ' divided and can produce huge quotients.
        If v00 <> 0 Then
            ' The variables named Dx, Dy and Dz now receive the solution values x, y and z, while
            ' the determinants stay in v03, v13 and v23. In the example x = −2/−2 = 1, y = −4/−2 =
            ' 2, z = −2/−2 = 1, which satisfies x+2y=5, 3x+4y=11 and z=1.
            Dx = v03 / v00
            Dy = v13 / v00
            Dz = v23 / v00
            ' The Doubles are converted to strings implicitly, so the formatting of the displayed
            ' numbers follows the current culture.
            txtX.Text = Dx
            txtY.Text = Dy
            txtZ.Text = Dz
            lblX.Text = Dx
            lblY.Text = Dy
            lblZ.Text = Dz
        Else
            ' In this branch the determinant labels are already filled but x, y and z keep the
            ' placeholders that Loeschen set earlier.
            MsgBox("Determinante D = 0." & vbCrLf & "Gleichsungssystem hat keine eindeutige Lösung!")
        End If

        Exit Sub
Errorhandler:
        ' CDbl raises error 13 for text it cannot read as a number, such as an empty field or a
        ' lone "-". That number gets this message, and any other error shows its own
        ' description.
        If Err.Number = 13 Then
            MsgBox("Die hellgrünen Koeffizientenfelder dürfen nicht leer sein!")
        Else
            MsgBox(Err.Description)
        End If
    End Sub

    ''' <summary>
    ''' Any edit copies the new text into every label that shows this coefficient and then discards
    ''' all earlier results.
    ''' </summary>
    Private Sub txtA11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtA11.TextChanged
        lblA110.Text = txtA11.Text
        lblA111.Text = txtA11.Text
        lblA112.Text = txtA11.Text
        lblA113.Text = txtA11.Text
        lblA114.Text = txtA11.Text
        lblA115.Text = txtA11.Text
        lblA116.Text = txtA11.Text
        lblA117.Text = txtA11.Text
        ' Loeschen runs after the mirroring, so the coefficient labels show the new text while
        ' every derived value returns to its placeholder.
        Loeschen()
    End Sub

    ''' <summary>
    ''' Works the same way as the txtA11 handler, for the coefficient in row 2 of column 1.
    ''' </summary>
    Private Sub txtA21_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtA21.TextChanged
        lblA210.Text = txtA21.Text
        lblA211.Text = txtA21.Text
        lblA212.Text = txtA21.Text
        lblA213.Text = txtA21.Text
        lblA214.Text = txtA21.Text
        lblA215.Text = txtA21.Text
        lblA216.Text = txtA21.Text
        lblA217.Text = txtA21.Text
        Loeschen()
    End Sub

    ''' <summary>
    ''' Works the same way as the txtA11 handler, for row 3 of column 1.
    ''' </summary>
    Private Sub txtA31_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtA31.TextChanged
        lblA310.Text = txtA31.Text
        lblA311.Text = txtA31.Text
        lblA312.Text = txtA31.Text
        lblA313.Text = txtA31.Text
        lblA314.Text = txtA31.Text
        lblA315.Text = txtA31.Text
        lblA316.Text = txtA31.Text
        lblA317.Text = txtA31.Text
        Loeschen()
    End Sub

    ''' <summary>
    ''' The second-column coefficients have one mirror label fewer than the first column: seven
    ''' instead of eight.
    ''' </summary>
    Private Sub txtA12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtA12.TextChanged
        lblA120.Text = txtA12.Text
        lblA121.Text = txtA12.Text
        lblA122.Text = txtA12.Text
        lblA123.Text = txtA12.Text
        lblA124.Text = txtA12.Text
        lblA125.Text = txtA12.Text
        lblA126.Text = txtA12.Text
        Loeschen()
    End Sub

    Private Sub txtA22_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtA22.TextChanged
        lblA220.Text = txtA22.Text
        lblA221.Text = txtA22.Text
        lblA222.Text = txtA22.Text
        lblA223.Text = txtA22.Text
        lblA224.Text = txtA22.Text
        lblA225.Text = txtA22.Text
        lblA226.Text = txtA22.Text
        Loeschen()
    End Sub

    Private Sub txtA32_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtA32.TextChanged
        lblA320.Text = txtA32.Text
        lblA321.Text = txtA32.Text
        lblA322.Text = txtA32.Text
        lblA323.Text = txtA32.Text
        lblA324.Text = txtA32.Text
        lblA325.Text = txtA32.Text
        lblA326.Text = txtA32.Text
        Loeschen()
    End Sub

    Private Sub txtA13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtA13.TextChanged
        lblA130.Text = txtA13.Text
        lblA131.Text = txtA13.Text
        lblA132.Text = txtA13.Text
        lblA133.Text = txtA13.Text
        lblA133.Text = txtA13.Text
        lblA134.Text = txtA13.Text
        lblA135.Text = txtA13.Text
        lblA136.Text = txtA13.Text
        Loeschen()
    End Sub

    Private Sub txtA23_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtA23.TextChanged
        lblA230.Text = txtA23.Text
        lblA231.Text = txtA23.Text
        lblA232.Text = txtA23.Text
        lblA233.Text = txtA23.Text
        lblA234.Text = txtA23.Text
        lblA235.Text = txtA23.Text
        lblA236.Text = txtA23.Text
        Loeschen()
    End Sub

    Private Sub txtA33_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtA33.TextChanged
        lblA330.Text = txtA33.Text
        lblA331.Text = txtA33.Text
        lblA332.Text = txtA33.Text
        lblA333.Text = txtA33.Text
        lblA334.Text = txtA33.Text
        lblA335.Text = txtA33.Text
        lblA336.Text = txtA33.Text
        Loeschen()
    End Sub

    ''' <summary>
    ''' The constants b1 to b3 each have six mirror labels and trigger the same reset as the
    ''' coefficients.
    ''' </summary>
    Private Sub txtB1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtB1.TextChanged
        lblB10.Text = txtB1.Text
        lblB11.Text = txtB1.Text
        lblB12.Text = txtB1.Text
        lblB13.Text = txtB1.Text
        lblB14.Text = txtB1.Text
        lblB15.Text = txtB1.Text
        Loeschen()
    End Sub

    Private Sub txtB2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtB2.TextChanged
        lblB20.Text = txtB2.Text
        lblB21.Text = txtB2.Text
        lblB22.Text = txtB2.Text
        lblB23.Text = txtB2.Text
        lblB24.Text = txtB2.Text
        lblB25.Text = txtB2.Text
        Loeschen()
    End Sub

    Private Sub txtB3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtB3.TextChanged
        lblB30.Text = txtB3.Text
        lblB31.Text = txtB3.Text
        lblB32.Text = txtB3.Text
        lblB33.Text = txtB3.Text
        lblB34.Text = txtB3.Text
        lblB35.Text = txtB3.Text
        Loeschen()
    End Sub

    ''' <summary>
    ''' Copies all nine coefficient boxes into their mirror labels, as the individual TextChanged
    ''' handlers do, but leaves the constant labels alone. It does not call Loeschen, so
    ''' btStart_Click can write results right after it.
    ''' </summary>
    Private Sub Matrix_Fuellen()

        lblA110.Text = txtA11.Text
        lblA111.Text = txtA11.Text
        lblA112.Text = txtA11.Text
        lblA113.Text = txtA11.Text
        lblA114.Text = txtA11.Text
        lblA115.Text = txtA11.Text
        lblA116.Text = txtA11.Text
        lblA117.Text = txtA11.Text

        lblA210.Text = txtA21.Text
        lblA211.Text = txtA21.Text
        lblA212.Text = txtA21.Text
        lblA213.Text = txtA21.Text
        lblA214.Text = txtA21.Text
        lblA215.Text = txtA21.Text
        lblA216.Text = txtA21.Text
        lblA217.Text = txtA21.Text

        lblA310.Text = txtA31.Text
        lblA311.Text = txtA31.Text
        lblA312.Text = txtA31.Text
        lblA313.Text = txtA31.Text
        lblA314.Text = txtA31.Text
        lblA315.Text = txtA31.Text
        lblA316.Text = txtA31.Text
        lblA317.Text = txtA31.Text

        lblA120.Text = txtA12.Text
        lblA121.Text = txtA12.Text
        lblA122.Text = txtA12.Text
        lblA123.Text = txtA12.Text
        lblA124.Text = txtA12.Text
        lblA125.Text = txtA12.Text
        lblA126.Text = txtA12.Text

        lblA220.Text = txtA22.Text
        lblA221.Text = txtA22.Text
        lblA222.Text = txtA22.Text
        lblA223.Text = txtA22.Text
        lblA224.Text = txtA22.Text
        lblA225.Text = txtA22.Text
        lblA226.Text = txtA22.Text

        lblA320.Text = txtA32.Text
        lblA321.Text = txtA32.Text
        lblA322.Text = txtA32.Text
        lblA323.Text = txtA32.Text
        lblA324.Text = txtA32.Text
        lblA325.Text = txtA32.Text
        lblA326.Text = txtA32.Text

        lblA130.Text = txtA13.Text
        lblA131.Text = txtA13.Text
        lblA132.Text = txtA13.Text
        lblA133.Text = txtA13.Text
        lblA133.Text = txtA13.Text
        lblA134.Text = txtA13.Text
        lblA135.Text = txtA13.Text
        lblA136.Text = txtA13.Text

        lblA230.Text = txtA23.Text
        lblA231.Text = txtA23.Text
        lblA232.Text = txtA23.Text
        lblA233.Text = txtA23.Text
        lblA234.Text = txtA23.Text
        lblA235.Text = txtA23.Text
        lblA236.Text = txtA23.Text

        lblA330.Text = txtA33.Text
        lblA331.Text = txtA33.Text
        lblA332.Text = txtA33.Text
        lblA333.Text = txtA33.Text
        lblA334.Text = txtA33.Text
        lblA335.Text = txtA33.Text
        lblA336.Text = txtA33.Text
    End Sub

    Private Sub txtX_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtX.KeyPress
        ' Replacing the character with Chr(0) makes the text box ignore the key, so the result
        ' boxes cannot be edited by typing.
        e.KeyChar = Chr(0)
    End Sub

    Private Sub txtY_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtY.KeyPress
        e.KeyChar = Chr(0)
    End Sub

    Private Sub txtZ_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtZ.KeyPress
        e.KeyChar = Chr(0)
    End Sub

    Private Sub txtA11_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtA11.KeyPress
        ' ASCII 3 and 22 are Ctrl+C and Ctrl+V; they pass through untouched so copy and paste keep
        ' working. Pasted text skips the character filter below.
        If Asc(e.KeyChar) = 3 Or Asc(e.KeyChar) = 22 Then
            e.KeyChar = e.KeyChar
        Else
            ' A typed "." (46) becomes "," so both keys give the same decimal separator.
            If Asc(e.KeyChar) = 46 Then e.KeyChar = ","
            ' A second comma (44) is swallowed when the text already contains one. The check looks
            ' at the whole text, even when the existing comma is selected and about to be
            ' replaced.
            If (InStr(1, txtA11.Text, ",") > 0) And Asc(e.KeyChar) = 44 Then e.KeyChar = Chr(0)
            'löschen mit Backspace==True
            If Asc(e.KeyChar) = 8 And e.KeyChar <> "" Then
                'Key muss sofort auf letzte Zeichen positio.
                txtA11.Select(Len(txtA11.Text), 1)
            Else
                ' Backspace has already been handled above by moving the caret to the end, so it
                ' deletes the last character rather than the one before the caret. Only digits,
                ' comma, "-" and "+" get through here. Any other key, including control keys such
                ' as Ctrl+X (24) or Enter (13), is turned into Chr(0) and ignored. The signs are
                ' accepted at any position and any number of times.
                Select Case e.KeyChar
                    Case "0"
                    Case "1"
                    Case "2"
                    Case "3"
                    Case "4"
                    Case "5"
                    Case "6"
                    Case "7"
                    Case "8"
                    Case "9"
                    Case "0"
                    Case ","
                    Case "-"
                    Case "+"
                    Case Else
                        e.KeyChar = Chr(0)
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same key filter as txtA11_KeyPress, applied to the row-2 first-column box.
    ''' </summary>
    Private Sub txtA21_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtA21.KeyPress
        If Asc(e.KeyChar) = 3 Or Asc(e.KeyChar) = 22 Then
            e.KeyChar = e.KeyChar
        Else
            If Asc(e.KeyChar) = 46 Then e.KeyChar = ","
            If (InStr(1, txtA21.Text, ",") > 0) And Asc(e.KeyChar) = 44 Then e.KeyChar = Chr(0)
            'löschen mit Backspace==True
            If Asc(e.KeyChar) = 8 And e.KeyChar <> "" Then
                'Key muss sofort auf letzte Zeichen positio.
                txtA21.Select(Len(txtA21.Text), 1)
            Else
                Select Case e.KeyChar
                    Case "0"
                    Case "1"
                    Case "2"
                    Case "3"
                    Case "4"
                    Case "5"
                    Case "6"
                    Case "7"
                    Case "8"
                    Case "9"
                    Case "0"
                    Case ","
                    Case "-"
                    Case "+"
                    Case Else
                        e.KeyChar = Chr(0)
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same key filter as txtA11_KeyPress, applied to the row-3 first-column box.
    ''' </summary>
    Private Sub txtA31_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtA31.KeyPress
        If Asc(e.KeyChar) = 3 Or Asc(e.KeyChar) = 22 Then
            e.KeyChar = e.KeyChar
        Else
            If Asc(e.KeyChar) = 46 Then e.KeyChar = ","
            If (InStr(1, txtA31.Text, ",") > 0) And Asc(e.KeyChar) = 44 Then e.KeyChar = Chr(0)
            'löschen mit Backspace==True
            If Asc(e.KeyChar) = 8 And e.KeyChar <> "" Then
                'Key muss sofort auf letzte Zeichen positio.
                txtA31.Select(Len(txtA31.Text), 1)
            Else
                Select Case e.KeyChar
                    Case "0"
                    Case "1"
                    Case "2"
                    Case "3"
                    Case "4"
                    Case "5"
                    Case "6"
                    Case "7"
                    Case "8"
                    Case "9"
                    Case "0"
                    Case ","
                    Case "-"
                    Case "+"
                    Case Else
                        e.KeyChar = Chr(0)
                End Select
            End If
        End If
    End Sub
End Class
