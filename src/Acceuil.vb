''' <summary>
''' Runs a background thread that plays a 22000 Hz beep whenever marche is set, with each beep
''' lasting durer seconds as chosen in boxAjustePriod. The load handler starts the thread and picks
''' a default duration, btOn raises the flag and locks the test button, and btOff ends the program.
''' </summary>
Public Class Acceuil
    Public marche, test As Boolean
    Public trd As System.Threading.Thread
    Public durer, freq As Integer

    Private Sub ThreadTask()
        While True

            If marche Then
                ' durer is in seconds, so index 4 gives 86,400,000 ms, and the largest choice,
                ' 172800, still fits in an Integer after the multiply.
                Console.Beep(22000, durer * 1000)
            End If

        End While
    End Sub

    Private Sub Acceuil_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        marche = False

        trd = New System.Threading.Thread(AddressOf ThreadTask)

        ' As a background thread it does not keep the process alive once the form closes.
        trd.IsBackground = True
        trd.Start()
        ' Setting the index raises SelectedIndexChanged, so durer is set before btOn can start
        ' beeping.
        boxAjustePriod.SelectedIndex = 4
        btOn.Enabled = True
        btOff.Enabled = False
        btOff.BackColor = Color.Gray
        Tester.enabled = True
    End Sub

    Private Sub btOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOn.Click
        HP2.Visible = False
        marche = True
        btOn.Enabled = False
        btOn.BackColor = Color.Gray
        btOff.Enabled = True
        btOff.BackColor = Color.Tomato
        Tester.Enabled = False
        Tester.backColor = Color.Gray
    End Sub

    Private Sub btOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOff.Click
        marche = False
        End
    End Sub

    Private Sub boxAjustePriod_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles boxAjustePriod.SelectedIndexChanged
        Select Case boxAjustePriod.SelectedIndex
            Case 0
                durer = 3600
            Case 1
                durer = 14400
            Case 2
                durer = 28800
            Case 3
                durer = 43200
            Case 4
                durer = 86400
            Case 5
                durer = 172800
        End Select
    End Sub

    Private Sub Tester_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tester.Click
        ' This runs on the UI thread, so the form does not respond during the two-second test
        ' tone.
        Console.Beep(200, 2000)
        Tester.enabled = false
        Tester.backColor = color.gray
    End Sub

End Class
