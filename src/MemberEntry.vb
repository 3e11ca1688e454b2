' Form for entering a member's details. The constructor fills each dropdown from shared arrays in
' MyConfig.GLobalData, sets the date pickers to now, then calls three GET_ loaders. One button
' disposes the form.
Partial Public Class MemberEntry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Disposes the form and its controls, then calls Hide.
    ''' </summary>
    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Me.Dispose()
        Me.Hide()
    End Sub

    Public Sub New()

        ' This call is required by the designer.

        InitializeComponent()
        ' The namePrefix and documentProof arrays each feed three separate boxes.
        category.Items.AddRange(MyConfig.GLobalData.casteCategory)
        namePrefix.Items.AddRange(MyConfig.GLobalData.namePrefix)
        gnamePrefix.Items.AddRange(MyConfig.GLobalData.namePrefix)
        blood_group.Items.AddRange(MyConfig.GLobalData.bloodGroup)
        pay_mode.Items.AddRange(MyConfig.GLobalData.payMode)
        id_proof.Items.AddRange(MyConfig.GLobalData.documentProof)
        address_proof.Items.AddRange(MyConfig.GLobalData.documentProof)
        nominee_relation.Items.AddRange(MyConfig.GLobalData.relations)
        nname_prefix.Items.AddRange(MyConfig.GLobalData.namePrefix)
        maritial_status.Items.AddRange(MyConfig.GLobalData.maritialStatus)
        nominee_id_proof.Items.AddRange(MyConfig.GLobalData.documentProof)
        gender.Items.AddRange(MyConfig.GLobalData.gender)
        ' All three date pickers start at the current date and time.
        join_date.Value = Date.Now
        dob.Value = Date.Now
        nominee_dob.Value = Date.Now
        GET_BRANCH_NAMEHttp()
        GET_STATE_NAMEHttp()
        GET_BANK_NAMEHttp()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

End Class
