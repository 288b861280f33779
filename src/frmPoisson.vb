' Works out how many events must be observed to estimate a Poisson incidence rate to within a
' relative percentage margin at a chosen confidence level. Loading the form, editing the margin
' and toggling a confidence option all call ComputePoissonSampleSize, which reads the controls
' directly and rewrites the ssPoisson sentence.
Option Explicit On

Public Class frmPoisson

    Private Sub cmdBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBack.Click
        Close()

    End Sub

    ''' <summary>
    ''' Computes n = ceiling((z / m)^2), where m is the margin as a fraction: a margin of 10 at 95%
    ''' gives (1.959964 / 0.1)^2 ≈ 384.15, reported as 385.
    ''' </summary>
    Private Sub ComputePoissonSampleSize()
        Dim msize As Double, coefficient As Integer
        Dim z As Double, intsize As Integer
        ' A non-numeric or out-of-range margin leaves the previous sentence unchanged, so callers
        ' need not validate first.
        If IsNumeric(txtMargin.Text) AndAlso (CDbl(txtMargin.Text) > 0) AndAlso (CDbl(txtMargin.Text) < 100) Then
            msize = (CDbl(txtMargin.Text) / 100)
            ' If no option is checked, z and coefficient stay 0 and the reported size is 0.
            If opt99.Checked Then
                ' z is the two-sided standard normal quantile for the chosen confidence.
                z = 2.575829
                coefficient = 99
            Else
                If opt95.Checked Then
                    z = 1.959964
                    coefficient = 95
                Else
                    If opt90.Checked Then
                        z = 1.644854
                        coefficient = 90
                    Else
                        If Me.opt80.Checked Then
                            z = 1.281552
                            coefficient = 80
                        End If
                    End If
                End If
            End If
            ' Rounding up keeps the achieved margin at or below the requested one.
            intsize = Math.Ceiling((z / msize) ^ 2)
            ssPoisson.Text = ("The sample size which is necessary to estimate incidence rate to within " & txtMargin.Text & "% of its value at the level " & coefficient & "% is " & intsize & ".")
        End If
    End Sub

    Private Sub txtMargin_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMargin.TextChanged
        Dim paramvalue As Double
        ' Non-numeric text, such as an empty box mid-edit, is ignored silently; only numeric
        ' values outside (0, 100) raise a message.
        If IsNumeric(txtMargin.Text) Then
            paramvalue = CDbl(txtMargin.Text)
            If ((paramvalue > 0) And (paramvalue < 100)) Then
                ComputePoissonSampleSize()
            Else
                MsgBox("Margin value must be between 0 and 100.")
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckedChanged fires for the button being cleared as well as the one being set, so one click
    ''' recomputes twice with the same result.
    ''' </summary>
    Private Sub opt99_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt99.CheckedChanged
        ComputePoissonSampleSize()
    End Sub

    Private Sub opt95_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt95.CheckedChanged
        ComputePoissonSampleSize()
    End Sub

    Private Sub opt90_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt90.CheckedChanged
        ComputePoissonSampleSize()
    End Sub

    Private Sub opt80_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt80.CheckedChanged
        ComputePoissonSampleSize()
    End Sub

    Private Sub frmPoisson_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ComputePoissonSampleSize()
    End Sub
End Class
