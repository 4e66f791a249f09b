''' <summary>
''' Dialog for choosing a months range and a spot, which are held in MonthsRange and HereBlock_Name
''' for the caller to read once it closes. On load it fills both combo boxes from MyDataSets and
''' then hands itself to OptionFormBindingSource.
''' </summary>
Public Class OptionForm

    Private _MonthsRange As Integer
    Public Property MonthsRange() As Integer
        Get
            Return _MonthsRange
        End Get
        Set(ByVal Value As Integer)
            _MonthsRange = Value
        End Set
    End Property

    Private _HereBlock_Name As String
    Public Property HereBlock_Name() As String
        Get
            Return _HereBlock_Name
        End Get
        Set(ByVal Value As String)
            _HereBlock_Name = Value
        End Set
    End Property

    Private Sub OptionForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The values are copied into a new list of Integer, and the items are added in that list's
        ' order.
        For Each intTemp As Integer In New List(Of Integer)(MyDataSets.MonthsRanges)
            cmbMonthsRange.Items.Add(intTemp)
        Next

        ' データを持っている地点
        For Each strSpot As String In MyDataSets.DataExistSpots
            cmbSpot.Items.Add(strSpot)
        Next

        ' Bound only after the items exist, so the current range and spot are selected.
        OptionFormBindingSource.DataSource = Me

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' On a form shown with ShowDialog, setting DialogResult closes it and makes ShowDialog
        ' return OK.
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub OptionForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If DialogResult = Windows.Forms.DialogResult.Cancel Then

        End If
    End Sub

End Class
