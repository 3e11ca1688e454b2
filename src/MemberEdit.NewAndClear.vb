' Navigation and reset logic for the member edit form. Each button handler disposes and hides the
' current form, and two of them then show the member entry or member search form through its
' default instance. A separate routine empties the member detail text boxes so the form can be
' reset.
Partial Public Class MemberEdit
    Inherits System.Windows.Forms.Form

    Public Property member_id As String

    Private Sub newBTN_Click(sender As Object, e As EventArgs) Handles newBTN.Click
        ' After Dispose this instance can no longer be shown, so returning to edit needs a new
        ' form instance.
        Dispose()
        Hide()
        MemberEntry.Show()
    End Sub

    Private Sub Guna2Button7_Click(sender As Object, e As EventArgs) Handles Guna2Button7.Click
        Dispose()
        Hide()
        MemberSearch.Show()

    End Sub


    ''' <summary>
    ''' Only the text boxes are cleared; member_id keeps its value.
    ''' </summary>
    Function CLEAR_GET_MEMBER_BY_ID() As Task
        member_code.Clear()
        email.Clear()
        office_name.Clear()
        join_date.Clear()
        form_no.Clear()
        mname.Clear()
        gurdian.Clear()
        p_address.Clear()
        dob.Clear()
        age.Clear()
        paddress.Clear()
        mstate.Clear()
        pin_code.Clear()
        category.Clear()
        maritial_status.Clear()
        blood_group.Clear()
        gender.Clear()
        id_proof.Clear()
        id_proof_no.Clear()
        address_proof.Clear()
        address_proof_no.Clear()
        pan_no.Clear()
        occupation.Clear()
        nominee_name.Clear()
        nominee_address.Clear()
        nominee_dob.Clear()
        nominee_relation.Clear()
        reg_amount.Clear()
        share_amount.Clear()
        share_no.Clear()
        intro_name.Clear()
        intro_code.Clear()
        remarks.Clear()
        mobile.Clear()
        phone.Clear()
    End Function

    ''' <summary>
    ''' Closes the edit form without opening another one, unlike the other two buttons.
    ''' </summary>
    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Dispose()
        Hide()
    End Sub

End Class
