''' <summary>
''' Fills the cover page's labels just before it prints, using the project and submitter details in
''' gProjectData and, when a customer is loaded, the footer details in MyLoadedCustomer; the labels
''' show whatever those shared objects hold at that moment.
''' </summary>
Public Class rptCover

    Private Sub rptCover_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        lblName.Text = gProjectData.TELBENEXProjectInfo.Name
        lblID.Text = gProjectData.TELBENEXProjectInfo.ID
        lblLocation.Text = gProjectData.TELBENEXProjectInfo.Location
        lblEngineer.Text = gProjectData.TELBENEXProjectInfo.Engineer
        lblContractor.Text = gProjectData.TELBENEXProjectInfo.Contractor
        ' ToShortDateString formats the date in the current culture's short date pattern.
        lblDate.Text = gProjectData.TELBENEXProjectInfo.ProjectDate.ToShortDateString

        lblSubmittedBy.Text = gProjectData.TELBENEXSubmitterInfo.CompanyContact
        lblCompany.Text = gProjectData.TELBENEXSubmitterInfo.CompanyName

        With gProjectData.TELBENEXSubmitterInfo
            Dim address As New System.Text.StringBuilder(300)
            ' Each part is added only when it is non-empty, with its separator after it. For
            ' example, address "1 Main St", city "Springfield", empty state and zip "12345" give
            ' "1 Main St", a line break, then "Springfield, 12345".
            If .CompanyAddress <> "" Then
                address.Append(.CompanyAddress)
                address.Append(Chr(13) & Chr(10))
            End If
            If .CompanyCity <> "" Then
                address.Append(.CompanyCity)
                address.Append(", ")
            End If
            If .CompanyState <> "" Then
                address.Append(.CompanyState)
                address.Append(" ")
            End If
            If .CompanyZip <> "" Then
                address.Append(.CompanyZip)
            End If
            lblAddress.Text = address.ToString
        End With

        With gProjectData.TELBENEXSubmitterInfo
            Dim tel As New System.Text.StringBuilder(50)
            If .CompanyPhone <> "" Then tel.Append(.CompanyPhone)
            ' An extension is added after three spaces and an "x" even when the phone is empty,
            ' giving for example "   x12".
            If .CompanyPhoneExt <> "" Then
                tel.Append("   x")
                tel.Append(.CompanyPhoneExt)
            End If
            lblTelephone.Text = tel.ToString
        End With

        With gProjectData.TELBENEXSubmitterInfo
            Dim fax As New System.Text.StringBuilder(50)
            ' Built the same way as the telephone line.
            If .CompanyFax <> "" Then fax.Append(.CompanyFax)
            If .CompanyFaxExt <> "" Then
                fax.Append("   x")
                fax.Append(.CompanyFaxExt)
            End If
            lblFax.Text = fax.ToString
        End With

        lblEmail.Text = gProjectData.TELBENEXSubmitterInfo.CompanyEmail

        'Footer
        If MyLoadedCustomer.TELBENEXCustomerID <> -1 Then
            ' An ID of -1 skips this block, so the footer labels keep their design-time text.
            lblFtrTagLine.Text = MyLoadedCustomer.Tagline
            lblFtrAddress.Text = MyLoadedCustomer.Address
            lblFtrCityState.Text = String.Format("{0}, {1} {2}", MyLoadedCustomer.City, MyLoadedCustomer.State, MyLoadedCustomer.Zip)
            lblFtrTel.Text = "Tel: " & MyLoadedCustomer.Phone
            lblFtrFax.Text = "Fax: " & MyLoadedCustomer.Fax
            lblFtrEmail.Text = MyLoadedCustomer.Email
        End If
    End Sub
End Class
