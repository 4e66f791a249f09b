''' <summary>
''' A dialog for picking a year from 1976 to 2024 and a month, which hands the first day of that
''' month back to the caller as FindDate together with an OK result. On load it fills the two combos
''' and points its binding source at the form itself, so FindDateYear and FindDateMonth are derived
''' from the stored date. Clicking OK writes the chosen year and month straight into the stored
''' date.
''' </summary>
Public Class FindForm
    Private _FindDate As DateTime
    Public Property FindDate() As DateTime
        Get
            Return _FindDate
        End Get
        Set(ByVal value As DateTime)
            _FindDate = value
        End Set
    End Property

    Public ReadOnly Property FindDateYear() As Integer
        Get
            Return _FindDate.Year
        End Get
    End Property

    Public ReadOnly Property FindDateMonth() As Integer
        Get
            Return _FindDate.Month
        End Get
    End Property

    Private Sub FindForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This year range matches the 1976 to 2024 bounds that Make_MainTbl accepts.
        For i As Integer = 1976 To 2024
            Me.cmbYear.Items.Add(i)
        Next

        For i As Integer = 1 To 12
            Me.cmbMonth.Items.Add(i)
        Next

        Me.FindFormBindingSource.DataSource = Me
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' The combos show FindDateYear and FindDateMonth, which are read-only, so FindDate takes
        ' the chosen year and month here.
        _FindDate = New DateTime(CInt(Me.cmbYear.SelectedItem), CInt(Me.cmbMonth.SelectedItem), 1)
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
