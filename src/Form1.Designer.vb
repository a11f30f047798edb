Partial Public Class Form1
	Inherits System.Windows.Forms.Form

	Friend WithEvents cmbMofaser As System.Windows.Forms.ComboBox
	Friend WithEvents cmbSoura As System.Windows.Forms.ComboBox
	Friend WithEvents cmbAya As System.Windows.Forms.ComboBox
	Friend WithEvents wbrShow As AxSHDocVw.AxWebBrowser
	Friend WithEvents btnShow As System.Windows.Forms.Button

	'required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer. 
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
		Me.wbrShow = New AxSHDocVw.AxWebBrowser()
		Me.btnShow = New System.Windows.Forms.Button()
		Me.cmbMofaser = New System.Windows.Forms.ComboBox()
		Me.cmbSoura = New System.Windows.Forms.ComboBox()
		Me.cmbAya = New System.Windows.Forms.ComboBox()
		CType(Me.wbrShow, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'wbrShow
		'
		Me.wbrShow.Enabled = True
		Me.wbrShow.Location = New System.Drawing.Point(0, 32)
		Me.wbrShow.OcxState = CType(resources.GetObject("wbrShow.OcxState"), System.Windows.Forms.AxHost.State)
		Me.wbrShow.Size = New System.Drawing.Size(392, 272)
		Me.wbrShow.TabIndex = 0
		'
		'btnShow
		'
		Me.btnShow.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
		Me.btnShow.Location = New System.Drawing.Point(8, 8)
		Me.btnShow.Name = "btnShow"
		Me.btnShow.Size = New System.Drawing.Size(80, 23)
		Me.btnShow.TabIndex = 1
		Me.btnShow.Text = "عرض التفسير"
		'
		'cmbMofaser
		'
		Me.cmbMofaser.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbMofaser.Items.AddRange(New Object() {"ابن كثير", "الجلالين", "الطبري", "القرطبي"})
		Me.cmbMofaser.Location = New System.Drawing.Point(272, 8)
		Me.cmbMofaser.Name = "cmbMofaser"
		Me.cmbMofaser.Size = New System.Drawing.Size(112, 21)
		Me.cmbMofaser.TabIndex = 2
		'
		'cmbSoura
		'
		Me.cmbSoura.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbSoura.Items.AddRange(New Object() {"الفاتحة", "البقرة", "آل عمران", "النساء", "المائدة", "الأنعام", "الأعراف", "الأنفال", "التوبة", "يونس", "هود", "يوسف", "الرعد", "إبراهيم", "الحجر", "النحل", "الإسراء", "الكهف", "مريم", "طه", "الأنبياء", "الحج", "المؤمنون", "النور", "الفرقان", "الشعراء", "النمل", "القصص", "العنكبوت", "الروم", "لقمان", "السجدة", "الأحزاب", "سبأ", "فاطر", "يس", "الصافات", "ص", "الزمر", "غافر", "فصلت", "الشورى", "الزخرف", "الدخان", "الجاثية", "الأحقاف", "محمد", "الفتح", "الحجرات", "ق", "الذاريات", "الطور", "النجم", "القمر", "الرحمن", "الواقعة", "الحديد", "المجادلة", "الحشر", "الممتحنة", "الصف", "الجمعة", "المنافقون", "التغابن", "الطلاق", "التحريم", "الملك", "القلم", "الحاقة", "المعارج", "نوح", "الجن", "المزمل", "المدثر", "القيامة", "الإنسان", "المرسلات", "النبأ", "النازعات", "عبس", "التكوير", "الانفطار", "المطففين", "الانشقاق", "البروج", "الطارق", "الأعلى", "الغاشية", "الفجر", "البلد", "الشمس", "الليل", "الضحى", "الشرح", "التين", "العلق", "القدر", "البينة", "الزلزلة", "العاديات", "القارعة", "التكاثر", "العصر", "الهمزة", "الفيل", "قريش", "الماعون", "الكوثر", "الكافرون", "النصر", "المسد", "الإخلاص", "الفلق", "الناس"})
		Me.cmbSoura.Location = New System.Drawing.Point(152, 8)
		Me.cmbSoura.Name = "cmbSoura"
		Me.cmbSoura.Size = New System.Drawing.Size(112, 21)
		Me.cmbSoura.TabIndex = 2
		'
		'cmbAya
		'
		Me.cmbAya.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbAya.Location = New System.Drawing.Point(96, 8)
		Me.cmbAya.Name = "cmbAya"
		Me.cmbAya.Size = New System.Drawing.Size(48, 21)
		Me.cmbAya.TabIndex = 2
		'
		'Form1
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(390, 299)
		Me.Controls.Add(Me.cmbMofaser)
		Me.Controls.Add(Me.btnShow)
		Me.Controls.Add(Me.wbrShow)
		Me.Controls.Add(Me.cmbSoura)
		Me.Controls.Add(Me.cmbAya)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
		Me.MaximizeBox = False
		Me.Name = "Form1"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "التفسير"
		CType(Me.wbrShow, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub

End Class
