''' <summary>
''' Shows a fixed set of contact details in a dialog: the load handler sets the position, font,
''' colour and text of six stacked labels, and the back button closes the form.
''' </summary>
Public NotInheritable Class InfoDialog
    Public Sub New()

        ' Cet appel est requis par le concepteur.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Every position, font and text set here replaces whatever the designer gave these labels,
    ''' because this runs when the form loads.
    ''' </summary>
    Private Sub InfoDialog_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each later label is placed 20 pixels below the Bottom of the label before it, so these
        ' lines must stay in order. For example, if this title autosizes to 20 pixels high at
        ' y=50, ItemLabel1 lands at 50+20+20=90.
        TitleLabel.Location = New Point(80, 50) : TitleLabel.AutoSize = True : TitleLabel.Font = New Font("חו", 11, FontStyle.Regular) : TitleLabel.TextAlign = ContentAlignment.MiddleLeft : TitleLabel.ForeColor = Color.Gray : TitleLabel.Text = "Contoso Devices Corporation"
        ' Labels alternate styles: this Arial one keeps the default colour, while the labels on
        ' either side are grey.
        ItemLabel1.Location = New Point(80, TitleLabel.Bottom + 20) : ItemLabel1.AutoSize = True : ItemLabel1.Font = New Font("Arial", 10, FontStyle.Regular) : ItemLabel1.TextAlign = ContentAlignment.MiddleLeft : ItemLabel1.Text = "https://www.contoso.example/"
        ItemLabel2.Location = New Point(80, ItemLabel1.Bottom + 20) : ItemLabel2.AutoSize = True : ItemLabel2.Font = New Font("חו", 11, FontStyle.Regular) : ItemLabel2.TextAlign = ContentAlignment.MiddleLeft : ItemLabel2.ForeColor = Color.Gray : ItemLabel2.Text = "support@contoso.example"
        ItemLabel3.Location = New Point(80, ItemLabel2.Bottom + 20) : ItemLabel3.AutoSize = True : ItemLabel3.Font = New Font("Arial", 10, FontStyle.Regular) : ItemLabel3.TextAlign = ContentAlignment.MiddleLeft : ItemLabel3.Text = "Taiwan, R.O.C"
        ItemLabel4.Location = New Point(80, ItemLabel3.Bottom + 20) : ItemLabel4.AutoSize = True : ItemLabel4.Font = New Font("חו", 11, FontStyle.Regular) : ItemLabel4.TextAlign = ContentAlignment.MiddleLeft : ItemLabel4.ForeColor = Color.Gray : ItemLabel4.Text = "555-0100"
        ItemLabel5.Location = New Point(80, ItemLabel4.Bottom + 20) : ItemLabel5.AutoSize = True : ItemLabel5.Font = New Font("Arial", 10, FontStyle.Regular) : ItemLabel5.TextAlign = ContentAlignment.MiddleLeft : ItemLabel5.Text = ""

    End Sub

    ''' <summary>
    ''' No DialogResult is assigned before the form is closed.
    ''' </summary>
    Private Sub BackButton_Click(sender As Object, e As EventArgs) Handles BackButton.Click
        Me.Close()
    End Sub
End Class
