''' <summary>
''' A dialog computes a value from glass thicknesses for the glass type chosen in LX and hands it to
''' the Properties form. Choosing a type enables the needed inputs and fills defaults. Js then
''' derives the mass term m from the summed thicknesses, adds terms for the air layer (AIR) and the
''' interlayer (Jiao) where the type uses them, and shows the result in GSL. OK copies GSL to
''' Properties only if Js has produced a value.
''' </summary>
Public Class GSJS
    Dim Gs As Single, m As Single, Gsj As Single
    Private Sub GSJS_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LX.Text = "单片玻璃"
        GLASS1.Text = "6"
    End Sub

    Private Sub Js_Click(sender As Object, e As EventArgs) Handles Js.Click
        ' Exact matches map Jiao to Gsj: 0.38→4, 0.76→5.5, 1.14→6, 1.52→7. Gsj is added only for
        ' 夹层玻璃 and 中空夹层玻璃.
        If Val(Jiao.Text) = 0.38 Then
            Gsj = 4
        ElseIf Val(Jiao.Text) = 0.76 Then
            Gsj = 5.5
        ElseIf Val(Jiao.Text) = 1.14 Then
            Gsj = 6
        ElseIf Val(Jiao.Text) = 1.52 Then
            Gsj = 7
        End If
        If LX.Text = "单片玻璃" Then
            ' With the default 6, m = 15.36, so Gs = 13.5 × 1.18639 + 13 ≈ 29.016.
            m = 2.56 * Val(GLASS1.Text)
            Gs = 13.5 * Math.Log10(m) + 13
        ElseIf LX.Text = "中空玻璃" Then
            m = 2.56 * (Val(GLASS1.Text) + Val(GLASS2.Text))
            ' With defaults 6 + 6 and AIR 12, m = 30.72, so Gs ≈ 20.080 + 13 + 1.2 = 34.280.
            Gs = 13.5 * Math.Log10(m) + 13 + Val(AIR.Text) / 10
        ElseIf LX.Text = "夹层玻璃" Then
            m = 2.56 * (Val(GLASS1.Text) + Val(GLASS2.Text))
            Gs = 13.5 * Math.Log10(m) + 13 + Gsj
        ElseIf LX.Text = "中空夹层玻璃" Then
            m = 2.56 * (Val(GLASS1.Text) + Val(GLASS2.Text) + Val(GLASS3.Text))
            Gs = 13.5 * Math.Log10(m) + 13 + Val(AIR.Text) / 10 + Gsj
        ElseIf LX.Text = "双中空玻璃" Then
            m = 2.56 * (Val(GLASS1.Text) + Val(GLASS2.Text) + Val(GLASS3.Text))
            Gs = 13.5 * Math.Log10(m) + 13 + Val(AIR.Text) / 10
        End If
        ' Val reads empty or non-numeric text as 0. Without a positive total thickness there is no
        ' result: the box is left empty, so 选取 keeps the main window's value.
        If m > 0 Then
            GSL.Text = Format(Math.Abs(Gs), "0.000")
        Else
            GSL.Text = ""
        End If
    End Sub

    Private Sub OK_Click(sender As Object, e As EventArgs) Handles OK.Click
        If GSL.Text <> "" Then
            ' Val turns the formatted text back into a number before it is written to the main
            ' form.
            My.Forms.Properties.GSL.Text = Val(GSL.Text)
        End If
        ' The form is hidden, not closed, so its inputs are still there when it is shown again.
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Disabled fields are cleared, so Val reads them as 0 in Js_Click. Jiao's selection is cleared
    ''' whenever the type does not use it.
    ''' </summary>
    Private Sub LX_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LX.SelectedIndexChanged
        Select Case LX.Text
            Case "单片玻璃"
                GLASS2.Enabled = False
                GLASS2.Text = ""
                GLASS3.Enabled = False
                GLASS3.Text = ""
                Label2.Text = "空气层厚度:"
                AIR.Enabled = False
                AIR.Text = ""
                Jiao.Enabled = False
                Jiao.SelectedIndex = -1
            Case "中空玻璃"
                GLASS2.Enabled = True
                GLASS2.Text = "6"
                GLASS3.Enabled = False
                GLASS3.Text = ""
                Label2.Text = "空气层厚度:"
                AIR.Enabled = True
                AIR.Text = "12"
                Jiao.Enabled = False
                Jiao.SelectedIndex = -1
            Case "夹层玻璃"
                GLASS2.Enabled = True
                GLASS2.Text = "6"
                GLASS3.Enabled = False
                GLASS3.Text = ""
                Label2.Text = "空气层厚度:"
                AIR.Enabled = False
                AIR.Text = ""
                Jiao.Enabled = True
                Jiao.Text = "0.76"
            Case "中空夹层玻璃"
                GLASS2.Enabled = True
                GLASS2.Text = "6"
                GLASS3.Enabled = True
                GLASS3.Text = "6"
                Label2.Text = "空气层厚度:"
                AIR.Enabled = True
                AIR.Text = "12"
                Jiao.Enabled = True
                Jiao.Text = "0.76"
            Case "双中空玻璃"
                GLASS2.Enabled = True
                GLASS2.Text = "6"
                GLASS3.Enabled = True
                GLASS3.Text = "6"
                ' For 双中空玻璃, AIR holds the total of both air layers, and Js adds AIR/10 only once.
                Label2.Text = "空气层总厚度:"
                AIR.Enabled = True
                AIR.Text = "24"
                Jiao.Enabled = False
                Jiao.SelectedIndex = -1
        End Select
    End Sub

End Class
