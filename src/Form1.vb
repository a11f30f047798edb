' Lets the user pick a soura, an aya and a Mofaser, then shows the matching page in wbrShow. Load
' selects the first entry of each combo box, which fires their change handlers. The soura handler
' refills cmbAya from AyaCounts, and the Mofaser handler sets the shared Mofaser field. The show
' button joins Link, Mofaser and the padded soura and aya numbers into the page address.
Partial Public Class Form1
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Indexed by cmbSoura.SelectedIndex; each entry is how many aya numbers cmbAya lists for that
    ''' soura.
    ''' </summary>
    Dim AyaCounts() As String = {"7", "286", "200", "176", "120", "165", "206", "75", "129", "109", _
    "123", "111", "43", "52", "99", "128", "111", "110", "98", "135", "112", "78", "118", _
    "64", "77", "227", "93", "88", "69", "60", "34", "30", "73", "54", "45", "83", "182", _
    "88", "75", "85", "54", "53", "89", "59", "37", "35", "38", "29", "18", "45", "60", _
    "49", "62", "55", "78", "96", "29", "22", "24", "13", "14", "11", "11", "18", "12", _
    "12", "30", "52", "52", "44", "28", "28", "20", "56", "40", "31", "50", "40", "46", _
    "42", "29", "19", "36", "25", "22", "17", "19", "26", "30", "20", "15", "21", "11", _
    "8", "8", "19", "5", "8", "8", "11", "11", "8", "3", "9", "5", "4", "7", "3", "6", _
    "3", "5", "4", "5", "6"}

	Dim Link As String = "http://quran.muslim-web.com/tafseer/"
	Dim Mofaser As String

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()


		'Add any initialization after the InitializeComponent() call
	End Sub

	Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		cmbSoura.SelectedIndex = 0
		cmbMofaser.SelectedIndex = 0
	End Sub

	Private Sub cmbSoura_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSoura.SelectedIndexChanged
		cmbAya.Items.Clear()
		Dim x As Integer
		For x = 1 To CInt(AyaCounts(cmbSoura.SelectedIndex))
			cmbAya.Items.Add(x.ToString)
		Next
		cmbAya.SelectedIndex = 0
	End Sub

	Private Sub cmbMofaser_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMofaser.SelectedIndexChanged
		Select Case cmbMofaser.SelectedIndex
			Case 0
				Mofaser = "KATHEER"
			Case 1
				Mofaser = "GALALEEN"
			Case 2
				Mofaser = "TABARY"
			Case 3
				Mofaser = "KORTOBY"
		End Select
	End Sub

	Private Sub btnShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow.Click
		Try
			Dim Soura As Integer = cmbSoura.SelectedIndex + 1
			Dim Aya As Integer = CType(cmbAya.Text, Integer)
			' For example, soura index 1 and aya 5 give Soura 2, so the page name ends in
			' 002005.html.
			wbrShow.Navigate(Link + Mofaser + "/" + Soura.ToString("000") + Aya.ToString("000") + ".html")
		Catch ex As Exception
			MessageBox.Show("Error")
		End Try
	End Sub

End Class
