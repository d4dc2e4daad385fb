''' <summary>The entry dialog of the expense ledger: date, category, name, amount and note of one entry.</summary>
Public Class EditDaiKuanDate
    ''' <summary>True when the dialog was closed with its OK button.</summary>
    Public OkCancel As Boolean

    ''' <summary>Starts an entry ("添加" or "修改"): the caption, empty fields, and the category list read again.</summary>
    Public WriteOnly Property LeibieAddEdit As String
        Set(ByVal value As String)
            Text = value + "开支"
            OkCancel = False
            TextBox1.Text = ""
            TextBox2.Text = ""
            TextBoxX_JinE.Text = ""
            TextBoxX_BeiZhu.Text = ""
            ComboBoxEx_LeiBie.Items.Clear()
            For Each row As DataRow In psbillingX.ReadData_dt("CangKu", "Catalog='开支类别'", "Name").Rows
                ComboBoxEx_LeiBie.Items.Add(row("Name"))
            Next
        End Set
    End Property

    ''' <summary>The caption of the OK button.</summary>
    Public WriteOnly Property DENGKUANADDEDIT As String
        Set(ByVal value As String)
            ButtonX_OK.Text = value
        End Set
    End Property

    ''' <summary>The entry's date, as short-date text.</summary>
    Public Property GetDateKUANADDEDIT As String
        Get
            Return DateTimeInput1.Value.ToShortDateString
        End Get
        Set(ByVal value As String)
            DateTimeInput1.Value = CDate(value)
        End Set
    End Property

    ''' <summary>The entry's name.</summary>
    Public ReadOnly Property MingCheng As String
        Get
            Return TextBox2.Text
        End Get
    End Property

    Public ReadOnly Property ProductAmount As Decimal
        Get
            Return CDec(Val(TextBoxX_JinE.Text))
        End Get
    End Property

    Private Sub ButtonX_OK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonX_OK.Click
        OkCancel = True
        Close()
    End Sub

    Private Sub ButtonX_Cancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonX_Cancel.Click
        OkCancel = False
        Close()
    End Sub
End Class
