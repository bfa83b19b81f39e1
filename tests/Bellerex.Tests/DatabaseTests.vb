Imports System.IO
Imports System.Runtime.InteropServices
Imports Bellerex
Imports Xunit

' The OleDb stand-in in stubs/OleDb.vb, reached through CLayer as the forms call it, on a fresh
' database made from mobdb.sql.
<Collection("CLayer")>
Public Class DatabaseTests
    Implements IDisposable

    ''' <summary>
    ''' A random folder under the temp path for each test instance, so each test gets its own
    ''' database file. Dispose deletes the folder with its contents.
    ''' </summary>
    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        Directory.CreateDirectory(dir)
        ' Points CLayer's connection string at a file in that folder before mobdb.sql, read from
        ' the test binaries' folder, builds the schema.
        CLayer.str = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & dir & "\mobdb.mdb;Persist Security Info=False"
        CLayer.executeUpdate(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "mobdb.sql")))
        CLayer.executeUpdate("insert into supp_mas values('S1','Sup One','Addr','Place','123','Nil','TIN','P','D','PA','PP','Cat')")
        CLayer.executeUpdate("insert into item_mas values('I1','Phone','1100','Nokia',5,4,1250,'R1','Box','Phone','S1')")
        CLayer.executeUpdate("insert into item_mas values('I2','Charger','C1','nokia',5,12.5,99.5,'R2','Pkt','Acc','Nil')")
        ' Each bill's lines total 10400 (10000 plus 400) and 225 (200 plus 25), so its Bill Amount
        ' row is 10625 with 500 paid; both bills are written inside one transaction.
        CLayer.beginTrans()
        ' B1 is dated inside the year queried below and B2 in the year before.
        For Each b As String() In {New String() {"B1", "05-Mar-2024"}, New String() {"B2", "10-Feb-2023"}}
            CLayer.exeUpdate("insert into purch_mas values('" & b(0) & "','" & b(1) & "','S1','Sup One',0)")
            CLayer.exeUpdate("insert into purch_det values('" & b(0) & "',1,'I1','X1','Phone',1250,4,1000,10,0,10000,400,10400,0,'31-Dec-2025')")
            CLayer.exeUpdate("insert into purch_det values('" & b(0) & "',2,'I2','X2','Charger',99.5,12.5,50,4,0,200,25,225,0,'1-Jan-2026')")
            CLayer.exeUpdate("insert into purch_acc values('" & b(0) & "','" & b(1) & "','S1',10625,500,'Bill Amount','Nil','Nil','1-Jan-1900','Nil')")
        Next
        CLayer.commitTrans()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(dir, True)
    End Sub

    <Fact>
    Public Sub DateLiteralsAndRanges()
        ' Only B1 falls between the two literals, and its balance is 10625 - 500 = 10125.
        Dim ds As DataSet = CLayer.getDataSet("select billno,bdate,scode,sname,sum(tamt) as tamt,sum(pamt) as pamt,sum(tamt-pamt) as bamt from purch_summ where bdate between #01-Jan-2024# and #31-Dec-2024# group by billno,bdate,scode,sname")
        Assert.Equal(1, ds.Tables(0).Rows.Count)
        Assert.Equal(New Date(2024, 3, 5), ds.Tables(0).Rows(0)("bdate"))
        Assert.Equal(10125.0, ds.Tables(0).Rows(0)("bamt"))
        ' A month/day/year literal is accepted as well as the day-month-name form; only B2 is
        ' earlier.
        Assert.Equal("B2", CLayer.getValue("select billno from purch_mas where bdate<#3/1/2024#"))
        ' Of the two line expiry dates, only X1's is before the literal.
        Assert.Equal("31-Dec-2025", Format(CLayer.getValue("select edate from purch_det where edate<#01-Jan-2026#"), "dd-MMM-yyyy"))
        ' A row stored with a # literal is then matched by a quoted date string.
        CLayer.executeUpdate("insert into sales_mas values(1,#07-Mar-2024#,'NB','NB/07-Mar-2024')")
        Assert.Equal("NB/07-Mar-2024", CLayer.getValue("select cname from sales_mas where bdate='07-Mar-2024'"))
    End Sub

    <Fact>
    Public Sub TextJoining()
        ' + joins text, and CStr prints mrp as 1250 and 99.5 with no added decimals.
        Assert.Equal("Sup One, Addr", CLayer.getValue("select sname+', '+saddr from supp_mas where scode='S1'"))
        Dim ds As DataSet = CLayer.getDataSet("select icode,iname,imodel+'/'+ipack+'/Rs.'+CStr(mrp) as abc from item_mas order by icode")
        Assert.Equal("1100/Box/Rs.1250", ds.Tables(0).Rows(0)("abc"))
        Assert.Equal("C1/Pkt/Rs.99.5", ds.Tables(0).Rows(1)("abc"))
    End Sub

    <Fact>
    Public Sub ReusedAlias()
        ' siqty is used in the same select that defines it. Only B1 is in range, so I1 gives 10 x
        ' 1000 = 10000 and I2 gives 4 x 50 = 200.
        Dim ds As DataSet = CLayer.getDataSet("select icode,iname,irate,sum(iqty) as siqty,irate*siqty as samt from purch_det,purch_mas where purch_det.billno=purch_mas.billno and (purch_mas.bdate between #01-Jan-2024# and #31-Dec-2024#) group by icode,iname,irate")
        Assert.Equal(10.0, ds.Tables(0).Rows(0)("siqty"))
        Assert.Equal(10000.0, ds.Tables(0).Rows(0)("samt"))
        Assert.Equal(200.0, ds.Tables(0).Rows(1)("samt"))
    End Sub

    <Fact>
    Public Sub CaseInsensitiveLookups()
        ' Lower-case keys match upper-case data, the reader takes a column name in another case,
        ' and ordinal 5 is the sixth inserted value, 99.5.
        Assert.True(CLayer.check("select * from supp_mas where scode='s1'"))
        Dim r = CLayer.exeSelect("select * from purch_det where billno='b1' and icode='i2'")
        Assert.True(r.Read())
        Assert.Equal("X2", r("IBATCH"))
        Assert.Equal(99.5, r(5))
        ' 'Nokia' and 'nokia' collapse into one distinct imanu value.
        Assert.Equal(1, CLayer.getDataSet("select distinct imanu from item_mas").Tables(0).Rows.Count)
        ' No matching row gives Nothing, while SUM over no rows gives DBNull.
        Assert.Null(CLayer.getValue("select iname from item_mas where icode='none'"))
        Assert.Equal(DBNull.Value, CLayer.getValue("select sum(pamt) from purch_acc where billno='none'"))
    End Sub

    <Fact>
    Public Sub RollbackAndReadersLeftOpen()
        ' This reader is opened before the transactions and is still readable after the commit.
        Dim r = CLayer.exeSelect("select * from item_mas")
        CLayer.beginTrans()
        Assert.False(CLayer.check("select * from item_stock where icode='I1'"))
        CLayer.exeUpdate("insert into item_stock values('I1','X1','Phone',1000,1250,4,0,10,'31-Dec-2025',1100)")
        CLayer.undoTrans()
        Assert.Null(CLayer.getValue("select iname from item_stock"))
        CLayer.beginTrans()
        ' The ? parameter receives "b2", which removes B2's two lines despite case and leaves B1's
        ' two.
        CLayer.exeUpdate("delete from purch_det where billno=?", "b2")
        CLayer.commitTrans()
        Assert.True(r.Read())
        Assert.Equal(2.0, CLayer.getValue("select count(*) from purch_det"))
    End Sub

    <Fact>
    Public Sub DuplicateKeyErrorCode()
        ' 'i1' clashes with the existing 'I1' key despite case. The same error code comes from
        ' inside a transaction, which undoTrans then ends.
        Dim ex = Assert.ThrowsAny(Of ExternalException)(Sub() CLayer.executeUpdate("insert into item_mas values('i1','x','x','x',0,0,0,'x','x','x','x')"))
        Assert.Equal("OleDbException", ex.GetType().Name)
        Assert.Equal(-2147467259, ex.ErrorCode)
        CLayer.beginTrans()
        ex = Assert.ThrowsAny(Of ExternalException)(Sub() CLayer.exeUpdate("insert into purch_mas values('b1','01-Apr-2024','S1','Sup One',0)"))
        CLayer.undoTrans()
        Assert.Equal(-2147467259, ex.ErrorCode)
    End Sub
End Class
