Partial NotInheritable Class RatingForm
    Inherits System.Windows.Forms.Form

    Private Sub UpdateStarImages() 'Desenha as estrelas

        If _flag12 Then
            If _counter15 > 4 Then
                ButtonStyles.SetImage(ReferenceTextBox, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(ReferenceTextBox, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter15 > 3 Then
                ButtonStyles.SetImage(WebsiteTextBox, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(WebsiteTextBox, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter15 > 2 Then
                ButtonStyles.SetImage(DepartmentTextBox, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(DepartmentTextBox, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter15 > 1 Then
                ButtonStyles.SetImage(ConfirmPasswordTextBox, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(ConfirmPasswordTextBox, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter15 > 0 Then
                ButtonStyles.SetImage(UserNameTextBox, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(UserNameTextBox, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If

        If _flag09 Then
            If _counter11 > 4 Then
                ButtonStyles.SetImage(LastNameTextBox, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(LastNameTextBox, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter11 > 3 Then
                ButtonStyles.SetImage(NotesTextBox, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(NotesTextBox, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter11 > 2 Then
                ButtonStyles.SetImage(ZipTextBox, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(ZipTextBox, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter11 > 1 Then
                ButtonStyles.SetImage(CityTextBox, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(CityTextBox, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter11 > 0 Then
                ButtonStyles.SetImage(PhoneTextBox, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(PhoneTextBox, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If

        If _flag10 Then
            If _counter12 > 4 Then
                ButtonStyles.SetImage(AddressTextBox, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(AddressTextBox, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter12 > 3 Then
                ButtonStyles.SetImage(EmailTextBox, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(EmailTextBox, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter12 > 2 Then
                ButtonStyles.SetImage(StreetTextBox, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(StreetTextBox, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter12 > 1 Then
                ButtonStyles.SetImage(CountryTextBox, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(CountryTextBox, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter12 > 0 Then
                ButtonStyles.SetImage(FirstNameTextBox, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(FirstNameTextBox, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If

        If _firstGroupLocked Then
            If _counter14 > 0 And _counter13 = 0 Then
                If _counter14 > 4 Then
                    ButtonStyles.SetImage(MiddleNameTextBox, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(MiddleNameTextBox, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter14 > 3 Then
                    ButtonStyles.SetImage(PasswordTextBox, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(PasswordTextBox, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter14 > 2 Then
                    ButtonStyles.SetImage(CompanyTextBox, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(CompanyTextBox, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter14 > 1 Then
                    ButtonStyles.SetImage(JobTitleTextBox, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(JobTitleTextBox, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter14 > 0 Then
                    ButtonStyles.SetImage(FaxTextBox, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(FaxTextBox, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
            Else
                If _counter13 > 4 Then
                    ButtonStyles.SetImage(MiddleNameTextBox, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(MiddleNameTextBox, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter13 > 3 Then
                    ButtonStyles.SetImage(PasswordTextBox, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(PasswordTextBox, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter13 > 2 Then
                    ButtonStyles.SetImage(CompanyTextBox, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(CompanyTextBox, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter13 > 1 Then
                    ButtonStyles.SetImage(JobTitleTextBox, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(JobTitleTextBox, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter13 > 0 Then
                    ButtonStyles.SetImage(FaxTextBox, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(FaxTextBox, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
            End If
        End If
    End Sub

End Class
