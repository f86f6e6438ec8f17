' Library's rules that the data-verification jobs rest on: one test per rule, its branches grouped.
Public Class LibraryRulesTests
    ''' <summary>
    ''' Each test calls the rules with literal inputs only and needs no working folder or form.
    ''' </summary>
    Private libr As New SAMSCheckToolTORBETIX.Library

    <Fact> Public Sub SouthAfricanIDCheckDigit()
        ' The last digit is a check digit, so changing only it from 7 to 8 fails; an empty number
        ' passes, while an eight-digit one fails.
        Assert.True(libr.CheckSouthAfricanIDNumber("8001015009087"))
        Assert.False(libr.CheckSouthAfricanIDNumber("8001015009088"))
        Assert.True(libr.CheckSouthAfricanIDNumber(""))
        Assert.False(libr.CheckSouthAfricanIDNumber("80010150"))
    End Sub

    <Fact> Public Sub IDGender()
        ' Digits seven to ten give the sex (5009 is male, 4009 is female), and a number too short
        ' to hold them is accepted for either.
        Assert.True(libr.CheckIDGender("8001015009087", "Male"))
        Assert.False(libr.CheckIDGender("8001015009087", "Female"))
        Assert.True(libr.CheckIDGender("8001014009088", "Female"))
        Assert.True(libr.CheckIDGender("123", "Female"))
    End Sub

    <Fact> Public Sub DateOfBirthAgainstID()
        ' The first six digits, 800101, must match the last six of the yyyyMMdd date; an empty ID
        ' passes.
        Assert.True(libr.CheckDoBIDNo("8001015009087", "19800101"))
        Assert.False(libr.CheckDoBIDNo("8001015009087", "19800102"))
        Assert.True(libr.CheckDoBIDNo("", "19800101"))
        Assert.False(libr.CheckDoBIDNo("800", "1"))
    End Sub

    <Fact> Public Sub GradeAge()
        ' For grade 3 the accepted ages run from 7 to 13 inclusive; 14 and 6 give the two messages
        ' as written.
        Assert.Equal("", libr.CheckGradeAge(3, 7))
        Assert.Equal("", libr.CheckGradeAge(3, 13))
        Assert.Equal("Too Old 4 Grade", libr.CheckGradeAge(3, 14))
        Assert.Equal("Too Young 4 Grade", libr.CheckGradeAge(3, 6))
    End Sub

    <Fact> Public Sub PersalNumber()
        ' True only for an empty value or eight digits; seven digits or a letter give False.
        Assert.True(libr.CheckWrongPersal(""))
        Assert.True(libr.CheckWrongPersal("12345678"))
        Assert.False(libr.CheckWrongPersal("1234567"))
        Assert.False(libr.CheckWrongPersal("1234567A"))
    End Sub

    <Fact> Public Sub SubjectCountPerGrade()
        Assert.True(libr.CheckSubjectsNumber(-1, 0))
        Assert.False(libr.CheckSubjectsNumber(2, 0))
        Assert.False(libr.CheckSubjectsNumber(2, 2))
        Assert.True(libr.CheckSubjectsNumber(2, 3))
        Assert.False(libr.CheckSubjectsNumber(5, 5))
        Assert.False(libr.CheckSubjectsNumber(8, 6))
        Assert.False(libr.CheckSubjectsNumber(11, 6))
        Assert.True(libr.CheckSubjectsNumber(11, 7))
    End Sub

    <Fact> Public Sub RegistrationDate()
        Assert.True(libr.CheckWrongRegDate(Now.Year & "/03/05"))
        Assert.False(libr.CheckWrongRegDate(Now.Year & "/03/06"))
        Assert.False(libr.CheckWrongRegDate("not a date"))
    End Sub
End Class
