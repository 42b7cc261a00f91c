''' <summary>
''' Computes a wall area and, in one mode, a floor area from sizes typed into text boxes. The menu
''' items switch Flag and which group box is visible, and the Run button reads whichever inputs that
''' mode uses. Each parsing step sits in its own Try, so any field that will not convert shows a
''' message and stops the calculation before results are written. Results are divided by 1,000,000
''' and labelled in square metres.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Flag is True on load and after MenuItem1, when the perimeter and floor area come from L and
    ''' B. MenuItem2 sets it to False, and then the perimeter is taken as typed in TxtP.
    ''' </summary>
    Private Flag As Boolean

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub TxtL_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtL.TextChanged

    End Sub

    Private Sub ButtonRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRun.Click
        Dim L, B, BD, H, HD, BO, HO, BP, HP, Pery, Sten, Pol As Single
        Dim ND, NO, NP As Integer
        Try
            ' L and B are parsed here in both modes, so they must hold numbers even when Flag is
            ' False.
            L = TxtL.Text
            B = TxtB.Text
            BD = TxtBD.Text
            HD = TxtHD.Text
            BO = TxtBO.Text
            HO = TxtHO.Text
            BP = TxtBP.Text
            HP = TxtHP.Text
        Catch ex As Exception
            ' The calculation stops after this message, so no area is worked out from a bad field.
            MessageBox.Show("Правильно вводите размеры!", "Исправьте неверно введенное число!")
            Exit Sub

        End Try
        Try

            ' The counts convert to Integer, so a fractional entry is rounded rather than
            ' rejected.
            ND = TxtND.Text
            NO = TxtNO.Text
            NP = TxtNP.Text

        Catch ex As Exception

            MessageBox.Show("Правильно вводите количество!", "Исправьте неверно введенное число!")
            Exit Sub

        End Try
        Try
            If Flag = True Then

                H = TxtH.Text
                Pery = (L + B) * 2
                Pol = L * B / 1000000
            Else

                Pery = TxtP.Text
                H = TxtH1.Text
            End If
        Catch ex As Exception

            MessageBox.Show("Правильно вводите размеры!", "Исправьте неверно введенное число!")
            Exit Sub

        End Try
        Dim SD, SO, SP As Single
        SD = BD * HD * ND
        SO = BO * HO * NO
        SP = BP * HP * NP


        ' Each group product is subtracted from the gross wall area. For example, L=4000, B=3000,
        ' H=2700 and one 800×2000 group give (14000×2700 − 1,600,000)/1,000,000 = 36.2.
        Sten = (Pery * H - (SD + SO + SP)) / 1000000

        LabelStena.Text = Sten & " кв. м"
        If Flag = True Then

            LabelPol.Text = Pol & " кв. м"

        Else

            LabelPol.Text = " - "

        End If
    End Sub

    Private Sub LabelPol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelPol.Click

    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        GroupBox1.Visible = True
        GroupBox2.Visible = False
        Flag = True
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        GroupBox2.Visible = True
        GroupBox1.Visible = False
        Flag = False
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Flag = True
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()

    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        AboutBox1.Show()
    End Sub
End Class
