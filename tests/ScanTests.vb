Public Class ScanTests

    <Fact>
    Public Sub Scan_shows_the_unit_with_the_record_count_of_its_memory()
        OnUi(Sub()
                 WriteUnit("RESULT 2025-03-14 09:05 vessel=2 result=10000 mass=1.05 sid=COAL1234 gid=GID00001 user=3",
                           "RESULT 2025-03-14 09:45 vessel=2 result=11000 mass=1.10 sid=COAL1235 gid=GID00001 user=3",
                           "PARAMETER 2025-03-14 10:00 version=23 setup=1 calid=2 calvalue=10000 user=3")
                 Scan()
                 Assert.True(StatCal(1).Visible)
                 Assert.Equal("1", StatCNum(1).Text)
                 Assert.Equal("3", StatCRecords(1).Text)
                 Assert.False(StatCal(2).Visible)
             End Sub)
    End Sub

End Class
