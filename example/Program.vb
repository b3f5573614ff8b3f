''' <summary>
''' Prints the subject code with its Japanese and English names on one line, then six numbered
''' lines, each pairing one of the six codes with its Japanese name.
''' </summary>
Module Program
    Sub Main()
        Console.WriteLine($"{pb_csSubjectCode} {pb_csSubjectNameJP} {pb_csSubjectNameEN}")
        Console.WriteLine($"1 {pb_csSubjectCode1} {pb_csSubjectNameJP1}")
        Console.WriteLine($"2 {pb_csSubjectCode2} {pb_csSubjectNameJP2}")
        Console.WriteLine($"3 {pb_csSubjectCode3} {pb_csSubjectNameJP3}")
        Console.WriteLine($"4 {pb_csSubjectCode4} {pb_csSubjectNameJP4}")
        Console.WriteLine($"5 {pb_csSubjectCode5} {pb_csSubjectNameJP5}")
        Console.WriteLine($"6 {pb_csSubjectCode6} {pb_csSubjectNameJP6}")
    End Sub
End Module
