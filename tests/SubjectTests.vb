''' <summary>
''' Two xUnit facts pin the subject code and names to fixed values: the code, Japanese name and
''' English name, then the six numbered codes and Japanese names.
''' </summary>
Public Class SubjectTests
    <Fact>
    Public Sub OwnSubject()
        Assert.Equal("Z2", pb_csSubjectCode)
        ' Compares against entry 3 rather than a literal, so both names must stay equal.
        Assert.Equal(pb_csSubjectNameJP3, pb_csSubjectNameJP)
        Assert.Equal("Society2", pb_csSubjectNameEN)
    End Sub

    <Fact>
    Public Sub SubjectsOneToSix()
        ' Array equality checks order too, so swapping two codes fails.
        Assert.Equal({"H", "W", "G", "S", "K", "L"},
                     {pb_csSubjectCode1, pb_csSubjectCode2, pb_csSubjectCode3, pb_csSubjectCode4, pb_csSubjectCode5, pb_csSubjectCode6})
        Assert.Equal({"日本史", "世界史", "地理", "現代社会", "政治経済", "倫理"},
                     {pb_csSubjectNameJP1, pb_csSubjectNameJP2, pb_csSubjectNameJP3, pb_csSubjectNameJP4, pb_csSubjectNameJP5, pb_csSubjectNameJP6})
    End Sub
End Class
