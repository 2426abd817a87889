''' <summary>
''' Tool window "Change EMF", opened by FrmMain.BtnNewEMF with the motor's actual values. For a new
''' EMF constant typed by the user it shows the same motor wound for that EMF: the torque constant
''' in proportion to the EMF, resistance and inductance in proportion to its square, low speed and
''' maximal current in inverse proportion. Its TopMost follows the main menu's on-top item.
''' </summary>
Friend Class FrmEMF

    ''' <summary>EMF constant [Vrms/1000 rpm].</summary>
    Friend WriteOnly Property ActEMF As Double
        Set(value As Double)
            TxtActEMF.Text = CStr(Math.Round(value, 3))
            NewWinding()
        End Set
    End Property

    ''' <summary>Torque constant [Nm/Arms].</summary>
    Friend WriteOnly Property ActKt As Double
        Set(value As Double)
            TxtActKt.Text = CStr(Math.Round(value, 3))
            NewWinding()
        End Set
    End Property

    ''' <summary>Phase-to-phase resistance [Ohm].</summary>
    Friend WriteOnly Property ActR As Double
        Set(value As Double)
            TxtActR.Text = CStr(Math.Round(value, 3))
            NewWinding()
        End Set
    End Property

    ''' <summary>Phase-to-phase inductance [mH].</summary>
    Friend WriteOnly Property ActL As Double
        Set(value As Double)
            TxtActL.Text = CStr(Math.Round(value, 3))
            NewWinding()
        End Set
    End Property

    ''' <summary>Low speed current [Arms].</summary>
    Friend WriteOnly Property ActIstall As Double
        Set(value As Double)
            TxtActIstall.Text = CStr(Math.Round(value, 3))
            NewWinding()
        End Set
    End Property

    ''' <summary>Maximal current [Arms].</summary>
    Friend WriteOnly Property ActImax As Double
        Set(value As Double)
            TxtActImax.Text = CStr(Math.Round(value, 3))
            NewWinding()
        End Set
    End Property

    Friend WriteOnly Property MotFromList As String
        Set(value As String)
            LblMotor.Text = value
        End Set
    End Property

    Private Sub TxtNewEMF_TextChanged(sender As Object, e As EventArgs) Handles TxtNewEMF.TextChanged
        NewWinding()
    End Sub

    ''' <summary>
    ''' k is the new EMF over the actual one; e.g. 52.36 instead of 41.89 gives k = 1.24994, so Kt
    ''' 0.693 becomes 0.866, R 6.2 becomes 9.687 and a current of 5.77 becomes 4.616. Without a
    ''' positive actual and new EMF the new values are blank.
    ''' </summary>
    Private Sub NewWinding()
        Dim NewEMF As Double = Val(Replace(TxtNewEMF.Text, ",", "."))
        Dim k As Double = 0
        If Val(TxtActEMF.Text) > 0 And NewEMF > 0 Then k = NewEMF / Val(TxtActEMF.Text)
        TxtNewKt.Text = If(k > 0, CStr(Math.Round(Val(TxtActKt.Text) * k, 3)), "")
        TxtNewR.Text = If(k > 0, CStr(Math.Round(Val(TxtActR.Text) * k ^ 2, 3)), "")
        TxtNewL.Text = If(k > 0, CStr(Math.Round(Val(TxtActL.Text) * k ^ 2, 3)), "")
        TxtNewIstall.Text = If(k > 0, CStr(Math.Round(Val(TxtActIstall.Text) / k, 3)), "")
        TxtNewImax.Text = If(k > 0, CStr(Math.Round(Val(TxtActImax.Text) / k, 3)), "")
    End Sub

    Private Sub BtnHide_Click(sender As Object, e As EventArgs) Handles BtnHide.Click
        Me.Hide()
    End Sub

    Friend Sub OnTop()
        If FrmMain.MnuOnTop.Checked = True Then Me.TopMost = True Else Me.TopMost = False
    End Sub

End Class
