''' <summary>
''' Declares public shared variables and a record type of five Short fields; it holds no logic of
''' its own.
''' </summary>
Module Data1


  Structure PrintModeData
    Dim MediaSelect As Short
    Dim PrintMode As Short
    Dim STBPitch As Short
    Dim STBCoef As Short
    Dim OPData As Short
  End Structure

  Public Version_File_Name As String
  Public HeadRank As Short
  Public HeatRank As Short
  ''' <summary>
  ''' Upper bound 4 gives five elements, indices 0 through 4, the same size as LColor.
  ''' </summary>
  Public ColorStr(4) As String
  Public LColor(4) As Integer
End Module
