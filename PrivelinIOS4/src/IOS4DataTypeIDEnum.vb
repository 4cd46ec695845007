Public Enum IOS4DataTypeIDEnum
  Unknown = 0
  INT8 = 1
  INT16 = 2
  INT32 = 3
  REAL = 4
  BOOL = 5
  BIT = 6
  [STRING] = 20
  LOGIXSTRING4 = 21
  LOGIXSTRING8 = 22
  LOGIXSTRING16 = 23
  LOGIXSTRING24 = 24
  LOGIXSTRING32 = 25
  LOGIXSTRING36 = 26
  LOGIXSTRING48 = 27
  LOGIXSTRING82 = 28
  ''' <summary>
  ''' An alias of LOGIXSTRING82 (28). Values 7 to 19 are unused, so not every number up to MaxIndex
  ''' is a member. A type added after LOGIXSTRING82 needs MaxIndex moved to it.
  ''' </summary>
  MaxIndex = LOGIXSTRING82
  ''' <summary>
  ''' Names the HMI controls use for the types above: a 24 and a 48 character string, free text,
  ''' a byte, a word, and no type.
  ''' </summary>
  StringAnsi24 = LOGIXSTRING24
  StringAnsi24LSBComp = LOGIXSTRING48
  FreeFormText = [STRING]
  SintByte1 = INT8
  IntWord2 = INT16
  NoiDataTypeID = Unknown
End Enum
