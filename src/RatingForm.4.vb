Partial Public NotInheritable Class RatingForm
    Inherits Form

#Region "Star Rate Hover Events"


    '
    ' Row 2 Star Hovers
    '
    Private Sub OnRow2PrimaryEnter(ByVal o As Object, ByVal s As EventArgs)

        ' Entering any star paints all five of the row's stars with star_s_gray2. Every handler
        ' rewrites the whole row, so the row's look depends only on which handler ran last, never
        ' on earlier state.
        ButtonStyles.Opt_OverImage(PhoneTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(CityTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(ZipTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(NotesTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(LastNameTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        _flag09 = True

    End Sub

    Private Sub OnRow2Star4Click(ByVal o As Object, ByVal s As EventArgs)

        ' The last argument is the score, 1 to 5, and the middle one matches the row in the
        ' handler's name. The first argument is 2 in every handler here.
        ApplyScore(2, 2, 4)

    End Sub

    Private Sub OnRow2PrimaryLeave(ByVal o As Object, ByVal s As EventArgs)

        ' Leaving a star paints the first N controls of the row with star_s_over and the rest with
        ' star_s_gray2, where N is that star's score. The five controls keep the same order in
        ' every handler of the row, so that order is the star order. Reordering the calls in one
        ' handler shifts which stars light. Here N is 4, matching the score from OnRow2Star4Click,
        ' so only LastNameTextBox stays gray.
        ButtonStyles.Opt_OverImage(PhoneTextBox, My.Resources.star_s_over, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(CityTextBox, My.Resources.star_s_over, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(ZipTextBox, My.Resources.star_s_over, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(NotesTextBox, My.Resources.star_s_over, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(LastNameTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        _flag09 = False

    End Sub

    Private Sub OnRow2SecondEnter(ByVal o As Object, ByVal s As EventArgs)

        ButtonStyles.Opt_OverImage(PhoneTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(CityTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(ZipTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(NotesTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(LastNameTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        _flag09 = True

    End Sub

    Private Sub OnRow2Star5Click(ByVal o As Object, ByVal s As EventArgs)

        ApplyScore(2, 2, 5)

    End Sub

    Private Sub OnRow2SecondLeave(ByVal o As Object, ByVal s As EventArgs)

        ' N is 5 here, so all five controls get star_s_over, matching the score of 5 from
        ' OnRow2Star5Click.
        ButtonStyles.Opt_OverImage(PhoneTextBox, My.Resources.star_s_over, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(CityTextBox, My.Resources.star_s_over, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(ZipTextBox, My.Resources.star_s_over, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(NotesTextBox, My.Resources.star_s_over, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(LastNameTextBox, My.Resources.star_s_over, ButtonStyles.WithoutBuffer)
        _flag09 = False

    End Sub

    Private Sub OnRow2ThirdEnter(ByVal o As Object, ByVal s As EventArgs)

        ButtonStyles.Opt_OverImage(PhoneTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(CityTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(ZipTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(NotesTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(LastNameTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        _flag09 = True

    End Sub

    '
    ' Row 3 Star Hovers
    '
    Private Sub OnRow3Star1Click(ByVal o As Object, ByVal s As EventArgs)

        ApplyScore(2, 3, 1)

    End Sub

    Private Sub OnRow3PrimaryLeave(ByVal o As Object, ByVal s As EventArgs)

        ' Row 3 has its own five controls, from FirstNameTextBox as star 1 to AddressTextBox as
        ' star 5. Leaving the first star lights one and leaves four gray.
        ButtonStyles.Opt_OverImage(FirstNameTextBox, My.Resources.star_s_over, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(CountryTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(StreetTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(EmailTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(AddressTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        _flag10 = False

    End Sub

    Private Sub OnRow3PrimaryEnter(ByVal o As Object, ByVal s As EventArgs)

        ' The row 3 Enter handlers repaint the same way as row 2, but record the hover in _flag10,
        ' not _flag09.
        ButtonStyles.Opt_OverImage(FirstNameTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(CountryTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(StreetTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(EmailTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(AddressTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        _flag10 = True

    End Sub

    Private Sub OnRow3Star2Click(ByVal o As Object, ByVal s As EventArgs)

        ApplyScore(2, 3, 2)

    End Sub

    Private Sub OnRow3SecondLeave(ByVal o As Object, ByVal s As EventArgs)

        ' With N = 2, FirstNameTextBox and CountryTextBox light and the other three stay gray.
        ButtonStyles.Opt_OverImage(FirstNameTextBox, My.Resources.star_s_over, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(CountryTextBox, My.Resources.star_s_over, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(StreetTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(EmailTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(AddressTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        _flag10 = False

    End Sub

    Private Sub OnRow3SecondEnter(ByVal o As Object, ByVal s As EventArgs)

        ButtonStyles.Opt_OverImage(FirstNameTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(CountryTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(StreetTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(EmailTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(AddressTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        _flag10 = True

    End Sub

    Private Sub OnRow3Star3Click(ByVal o As Object, ByVal s As EventArgs)

        ApplyScore(2, 3, 3)

    End Sub

    Private Sub OnRow3ThirdLeave(ByVal o As Object, ByVal s As EventArgs)

        ' With N = 3, FirstName, Country and Street light, and Email and Address stay gray. This
        ' matches the score of 3 passed by OnRow3Star3Click.
        ButtonStyles.Opt_OverImage(FirstNameTextBox, My.Resources.star_s_over, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(CountryTextBox, My.Resources.star_s_over, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(StreetTextBox, My.Resources.star_s_over, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(EmailTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(AddressTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        _flag10 = False

    End Sub

    Private Sub OnRow3ThirdEnter(ByVal o As Object, ByVal s As EventArgs)

        ButtonStyles.Opt_OverImage(FirstNameTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(CountryTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(StreetTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(EmailTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(AddressTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        _flag10 = True

    End Sub

    Private Sub OnRow3Star4Click(ByVal o As Object, ByVal s As EventArgs)

        ApplyScore(2, 3, 4)

    End Sub

    Private Sub OnRow3FourthLeave(ByVal o As Object, ByVal s As EventArgs)

        ' With N = 4, only AddressTextBox stays gray.
        ButtonStyles.Opt_OverImage(FirstNameTextBox, My.Resources.star_s_over, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(CountryTextBox, My.Resources.star_s_over, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(StreetTextBox, My.Resources.star_s_over, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(EmailTextBox, My.Resources.star_s_over, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(AddressTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        _flag10 = False

    End Sub

    Private Sub OnRow3FourthEnter(ByVal o As Object, ByVal s As EventArgs)

        ButtonStyles.Opt_OverImage(FirstNameTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(CountryTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(StreetTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(EmailTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(AddressTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        _flag10 = True

    End Sub

    Private Sub OnRow3Star5Click(ByVal o As Object, ByVal s As EventArgs)

        ApplyScore(2, 3, 5)

    End Sub

    Private Sub OnRow3FifthLeave(ByVal o As Object, ByVal s As EventArgs)

        ' With N = 5, every control in the row lights.
        ButtonStyles.Opt_OverImage(FirstNameTextBox, My.Resources.star_s_over, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(CountryTextBox, My.Resources.star_s_over, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(StreetTextBox, My.Resources.star_s_over, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(EmailTextBox, My.Resources.star_s_over, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(AddressTextBox, My.Resources.star_s_over, ButtonStyles.WithoutBuffer)
        _flag10 = False

    End Sub

    Private Sub OnRow3FifthEnter(ByVal o As Object, ByVal s As EventArgs)

        ButtonStyles.Opt_OverImage(FirstNameTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(CountryTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(StreetTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(EmailTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(AddressTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        _flag10 = True

    End Sub

    '
    ' Row 4 Star Hovers
    '
    Private Sub OnRow4Star1Click(ByVal o As Object, ByVal s As EventArgs)

        ApplyScore(2, 4, 1)

    End Sub

    Private Sub OnRow4PrimaryLeave(ByVal o As Object, ByVal s As EventArgs)

        ' Row 4 runs from FaxTextBox as star 1 to MiddleNameTextBox as star 5. Leaving the first
        ' star lights FaxTextBox alone.
        ButtonStyles.Opt_OverImage(FaxTextBox, My.Resources.star_s_over, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(JobTitleTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(CompanyTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(PasswordTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(MiddleNameTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ' Row 4 hover state is recorded here rather than in a _flag field, so any reader of
        ' _firstGroupLocked is seeing row 4 activity.
        _firstGroupLocked = False

    End Sub

    Private Sub OnRow4PrimaryEnter(ByVal o As Object, ByVal s As EventArgs)

        ButtonStyles.Opt_OverImage(FaxTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(JobTitleTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(CompanyTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(PasswordTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(MiddleNameTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        _firstGroupLocked = True

    End Sub

    Private Sub OnRow4Star2Click(ByVal o As Object, ByVal s As EventArgs)

        ApplyScore(2, 4, 2)

    End Sub

    Private Sub OnRow4SecondLeave(ByVal o As Object, ByVal s As EventArgs)

        ' With N = 2, FaxTextBox and JobTitleTextBox light.
        ButtonStyles.Opt_OverImage(FaxTextBox, My.Resources.star_s_over, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(JobTitleTextBox, My.Resources.star_s_over, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(CompanyTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(PasswordTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(MiddleNameTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        _firstGroupLocked = False

    End Sub

    Private Sub OnRow4SecondEnter(ByVal o As Object, ByVal s As EventArgs)

        ButtonStyles.Opt_OverImage(FaxTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(JobTitleTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(CompanyTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(PasswordTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(MiddleNameTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        _firstGroupLocked = True

    End Sub

    Private Sub OnRow4Star3Click(ByVal o As Object, ByVal s As EventArgs)

        ApplyScore(2, 4, 3)

    End Sub

    Private Sub OnRow4ThirdLeave(ByVal o As Object, ByVal s As EventArgs)

        ' With N = 3, Fax, JobTitle and Company light, and Password and MiddleName stay gray. This
        ' matches the score of 3 from OnRow4Star3Click.
        ButtonStyles.Opt_OverImage(FaxTextBox, My.Resources.star_s_over, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(JobTitleTextBox, My.Resources.star_s_over, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(CompanyTextBox, My.Resources.star_s_over, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(PasswordTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(MiddleNameTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        _firstGroupLocked = False

    End Sub

    Private Sub OnRow4ThirdEnter(ByVal o As Object, ByVal s As EventArgs)

        ButtonStyles.Opt_OverImage(FaxTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(JobTitleTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(CompanyTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(PasswordTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        ButtonStyles.Opt_OverImage(MiddleNameTextBox, My.Resources.star_s_gray2, ButtonStyles.WithoutBuffer)
        _firstGroupLocked = True

    End Sub

    Private Sub OnRow4Star4Click(ByVal o As Object, ByVal s As EventArgs)

        ' Score 4 on row 4. The leave picture for a score of N lights the first N controls of this
        ' row.
        ApplyScore(2, 4, 4)

    End Sub

#End Region

End Class
