<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Meets on new temporary files, for the tests.
''' </summary>
Public Module TestMeet
    Public Function NewMeetPath() As String
        Return Path.Combine(Path.GetTempPath(), "melrotec-" & Guid.NewGuid.ToString("N") & ".rtab")
    End Function

    Public Function NewMeet() As Meet
        Return New Meet(NewMeetPath())
    End Function
End Module
