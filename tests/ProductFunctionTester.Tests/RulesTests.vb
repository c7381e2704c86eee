Imports Ivi.Visa.Interop

''' <summary>The data and instrument rules every job rests on, without the window.</summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class RulesTests
    ''' <summary>
    ''' Each test starts with AnswerDialogs, because the modules may raise dialogs whose texts the
    ''' tests read back through Messages.
    ''' </summary>
    <SetUp> Public Sub Begin()
        AnswerDialogs()
    End Sub

    <Test> Public Sub DBQueryReader_flattens_rows_and_turns_null_and_empty_into_zero()
        SeedModels()
        Mysql("UPDATE telranorTesterDB.telranorModelInfoTbl SET CartTypeName = NULL WHERE ModelCode = 'AL'; UPDATE telranorTesterDB.telranorModelInfoTbl SET CartTypeName = '' WHERE ModelCode = 'DS'")
        ' DBQueryReader returns the count of cells read and flattens them row by row into
        ' sqlDataQuery. Three rows of two columns give 6 cells, each code followed by its type, in
        ' ORDER BY order.
        Dim cells As Integer = MySqlMoudule.DBQueryReader("SELECT ModelCode, CartTypeName FROM telranorTesterDB.telranorModelInfoTbl ORDER BY ModelCode")
        Assert.That(cells, [Is].EqualTo(6))
        ' NULL (AL) and empty text (DS) both come back as "0", while a real value such as MX's HS
        ' is kept as it is.
        Assert.That(MySqlMoudule.sqlDataQuery, [Is].EqualTo(New Object() {"AL", "0", "DS", "0", "MX", "HS"}))
        ' A NULL in a date column is also turned into "0", so the rule does not depend on the
        ' column type.
        Assert.That(MySqlMoudule.DBQueryReader("SELECT 'x', CAST(NULL AS DATE)"), [Is].EqualTo(2))
        Assert.That(MySqlMoudule.sqlDataQuery, [Is].EqualTo(New Object() {"x", "0"}))
    End Sub

    <Test> Public Sub DBQueryScalar_reads_a_null_value_as_empty_text()
        ' DBQueryScalar differs from DBQueryReader here: a NULL scalar comes back as empty text,
        ' and no dialog is raised.
        Assert.That(MySqlMoudule.DBQueryScalar("SELECT NULL"), [Is].Empty)
        Assert.That(Messages, [Is].Empty)
    End Sub

    <Test> Public Sub pgDBQueryScalar_answers_from_the_MES_database_and_False_on_a_bad_query()
        Assert.That(PostgreSQLModule.pgDBQueryScalar("SELECT current_database()"), [Is].EqualTo("mes-data"))
        ' A failing query gives the text "False" rather than an exception.
        Assert.That(PostgreSQLModule.pgDBQueryScalar("SELECT no_such_column FROM pcbs"), [Is].EqualTo("False"))
    End Sub

    <Test> Public Sub ScopeOpen_fails_for_an_unknown_resource_and_queries_a_known_one()
        ' An unknown VISA resource makes ScopeOpen return "FAIL". A known one returns the
        ' instrument's identification reply.
        Assert.That(ScopeMoudule.ScopeOpen("USB0::0xFFFF::0x0000::NONE::INSTR", 1000), [Is].EqualTo("FAIL"))
        Assert.That(ScopeMoudule.ScopeOpen("USB0::0x2A8D::0x1797::SIM0001::INSTR", 1000), Does.StartWith("KEYSIGHT"))
        Assert.That(ScopeMoudule.DoQueryString(":MEASure:VRMS? CHANnel1"), Does.StartWith("1.5"))
        ' A query the instrument rejects comes back as text starting "VISA COM Error", not as a
        ' thrown error.
        Assert.That(ScopeMoudule.DoQueryString(":MEASure:NOSUCH?"), Does.StartWith("VISA COM Error"))
    End Sub

    <Test> Public Sub The_spectrum_session_stays_apart_from_the_scope_session()
        ScopeMoudule.ScopeOpen("USB0::0x2A8D::0x1797::SIM0001::INSTR", 1000)
        ' Opening the spectrum session after the scope must leave the scope session alone. Each
        ' module keeps its own session, so *IDN? through either one reaches its own instrument.
        Assert.That(SpecMoudule.SpecOpen("USB0::0x0699::0x0001::SIM0002::INSTR", 1000), Does.StartWith("Tektronix"))
        Assert.That(SpecMoudule.RunCommand(":TRACe1:MODE MAXHold"), [Is].EqualTo("PASS"))
        Assert.That(ScopeMoudule.DoQueryString("*IDN?"), Does.StartWith("KEYSIGHT"))
        Assert.That(SpecMoudule.SpecQueryStr("*IDN?"), Does.StartWith("Tektronix"))
        ' A failed SpecOpen reports "FAIL", just as ScopeOpen does.
        Assert.That(SpecMoudule.SpecOpen("USB0::0xFFFF::0x0000::NONE::INSTR", 1000), [Is].EqualTo("FAIL"))
    End Sub
End Class
