''' <summary>
''' Every caption comes from a StringTable getter. The texts stay hidden, so none is compared
''' with a literal: only where each one is cached and that it holds whole characters.
''' </summary>
Public Class StringTableTests
    <Fact>
    Sub EveryGetterCachesItsTextInItsOwnSlotWithWholeCharacters()
        For index = 0 To 813
            Dim getter = GetType(StringTable).GetMethod("GetString" & index)
            Dim text = CStr(getter.Invoke(Nothing, Nothing))
            ' Failures name the slot alone, so that no text is printed.
            Assert.True(text Is StringTable.Cache(index), "slot " & index)
            Assert.True(text Is getter.Invoke(Nothing, Nothing), "second call " & index)
            Assert.True(text.IndexOf(ChrW(&HFFFD)) < 0, "cut character " & index)
        Next
    End Sub
End Class
