Partial Public Class frmAtualizacao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Upgrades the database schema step by step, from the version stored in parametros up to 4.70.
    ''' Each block below tests the version the previous block left behind, so a single call runs
    ''' every pending step in ascending order. The blocks must stay in that order. Returns True only
    ''' when at least one step ran and all of them succeeded. False covers three cases: nothing to
    ''' do, a failed step, or an unrecognised version.
    ''' </summary>
    Public Function atualiza_versao() As Boolean
        ' Only this read uses cm. Each step builds its own commands and receives just the target
        ' version.
        Dim cm As New OleDb.OleDbCommand
        ' The version is read from parametros and held in wc_versaomdb. It is compared at the end
        ' to tell whether any step matched.
        cm.CommandText = "select versao from parametros"
        cm.Connection = cn
        ' The read runs outside any Try, so a failure to open or query the database reaches the
        ' caller as an exception.
        abrir_cn()
        ' ExecuteScalar returns the first column of the first row, so only the first row of
        ' parametros decides the starting version.
        wc_versaomdb = CStr(cm.ExecuteScalar)
        ' The connection is closed here because every step opens it again and manages its own
        ' transaction.
        cn.Close()
        '
        Dim wc_versaoatualiza As String = Trim(wc_versaomdb)
        '
        ' atual
        If wc_versaoatualiza = "4.70" Then Return False
        '
        If wc_versaoatualiza = "3.00" Then
            ' The argument is the version the step writes. The local value only advances after the
            ' step succeeds. A failure returns at once and stops the chain. Steps that already
            ' committed stay applied, so the next run resumes from the version they left.
            If atualiza_versao_300_310("3.10") = False Then Return False
            wc_versaoatualiza = "3.10"
        End If
        ' Stored 3.10 enters the chain here, and stored 3.00 arrives through the value set just
        ' above. Starting at 3.00, one call runs 97 steps in all, ending at 4.70.
        If wc_versaoatualiza = "3.10" Then
            If atualiza_versao_310_311("3.11") = False Then Return False
            wc_versaoatualiza = "3.11"
        End If
        If wc_versaoatualiza = "3.11" Then
            If atualiza_versao_311_312("3.12") = False Then Return False
            wc_versaoatualiza = "3.12"
        End If
        ' A stored 3.12 fails the three tests above and starts here. Each block's test is an exact
        ' string comparison, so only listed versions can enter the chain.
        If wc_versaoatualiza = "3.12" Then
            If atualiza_versao_312_313("3.13") = False Then Return False
            wc_versaoatualiza = "3.13"
        End If
        ' If 3.13 -> 3.14 fails, the function returns before the local value changes, so no later
        ' block runs in this call.
        If wc_versaoatualiza = "3.13" Then
            If atualiza_versao_313_314("3.14") = False Then Return False
            wc_versaoatualiza = "3.14"
        End If
        If wc_versaoatualiza = "3.14" Then
            ' Target versions are not always consecutive (3.14 -> 3.16). Each block must test
            ' exactly the value the previous block set, or the chain stops silently at the gap.
            If atualiza_versao_314_316("3.16") = False Then Return False
            ' A stored 3.15 matches no block, because the chain goes from 3.14 to 3.16. It falls
            ' through to the incompatibility message with no step run.
            wc_versaoatualiza = "3.16"
        End If
        If wc_versaoatualiza = "3.16" Then
            If atualiza_versao_316_317("3.17") = False Then Return False
            wc_versaoatualiza = "3.17"
        End If
        ' The target string written by each step is also what the next block tests. "3.17" and
        ' "3.170" would not match.
        If wc_versaoatualiza = "3.17" Then
            If atualiza_versao_317_318("3.18") = False Then Return False
            wc_versaoatualiza = "3.18"
        End If
        If wc_versaoatualiza = "3.18" Then
            If atualiza_versao_318_319("3.19") = False Then Return False
            wc_versaoatualiza = "3.19"
        End If
        If wc_versaoatualiza = "3.19" Then
            If atualiza_versao_319_320("3.20") = False Then Return False
            wc_versaoatualiza = "3.20"
        End If
        If wc_versaoatualiza = "3.20" Then
            If atualiza_versao_320_321("3.21") = False Then Return False
            wc_versaoatualiza = "3.21"
        End If
        ' Example: stored 3.20, with 3.21 -> 3.22 failing. 3.20 -> 3.21 has already committed, so
        ' the call returns False with 3.21 stored, and the next call begins at this block.
        If wc_versaoatualiza = "3.21" Then
            If atualiza_versao_321_322("3.22") = False Then Return False
            wc_versaoatualiza = "3.22"
        End If
        If wc_versaoatualiza = "3.22" Then
            If atualiza_versao_322_323("3.23") = False Then Return False
            wc_versaoatualiza = "3.23"
        End If
        If wc_versaoatualiza = "3.23" Then
            If atualiza_versao_323_324("3.24") = False Then Return False
            wc_versaoatualiza = "3.24"
        End If
        If wc_versaoatualiza = "3.24" Then
            If atualiza_versao_324_325("3.25") = False Then Return False
            wc_versaoatualiza = "3.25"
        End If
        If wc_versaoatualiza = "3.25" Then
            If atualiza_versao_325_326("3.26") = False Then Return False
            wc_versaoatualiza = "3.26"
        End If
        If wc_versaoatualiza = "3.26" Then
            If atualiza_versao_326_327("3.27") = False Then Return False
            wc_versaoatualiza = "3.27"
        End If
        If wc_versaoatualiza = "3.27" Then
            If atualiza_versao_327_328("3.28") = False Then Return False
            wc_versaoatualiza = "3.28"
        End If
        If wc_versaoatualiza = "3.28" Then
            If atualiza_versao_328_329("3.29") = False Then Return False
            wc_versaoatualiza = "3.29"
        End If
        If wc_versaoatualiza = "3.29" Then
            If atualiza_versao_329_330("3.30") = False Then Return False
            wc_versaoatualiza = "3.30"
        End If
        If wc_versaoatualiza = "3.30" Then
            If atualiza_versao_330_331("3.31") = False Then Return False
            wc_versaoatualiza = "3.31"
        End If
        If wc_versaoatualiza = "3.31" Then
            If atualiza_versao_331_332("3.32") = False Then Return False
            wc_versaoatualiza = "3.32"
        End If
        If wc_versaoatualiza = "3.32" Then
            If atualiza_versao_332_333("3.33") = False Then Return False
            wc_versaoatualiza = "3.33"
        End If
        If wc_versaoatualiza = "3.33" Then
            If atualiza_versao_333_334("3.34") = False Then Return False
            wc_versaoatualiza = "3.34"
        End If
        If wc_versaoatualiza = "3.34" Then
            If atualiza_versao_334_335("3.35") = False Then Return False
            wc_versaoatualiza = "3.35"
        End If
        If wc_versaoatualiza = "3.35" Then
            If atualiza_versao_335_336("3.36") = False Then Return False
            wc_versaoatualiza = "3.36"
        End If
        If wc_versaoatualiza = "3.36" Then
            If atualiza_versao_336_337("3.37") = False Then Return False
            wc_versaoatualiza = "3.37"
        End If
        If wc_versaoatualiza = "3.37" Then
            If atualiza_versao_337_338("3.38") = False Then Return False
            wc_versaoatualiza = "3.38"
        End If
        If wc_versaoatualiza = "3.38" Then
            If atualiza_versao_338_339("3.39") = False Then Return False
            wc_versaoatualiza = "3.39"
        End If
        If wc_versaoatualiza = "3.39" Then
            If atualiza_versao_339_340("3.40") = False Then Return False
            wc_versaoatualiza = "3.40"
        End If
        ' Example: stored 3.40 runs 12 steps up to 3.52, one step to 4.00, 47 steps to 4.47 and
        ' the last seven to 4.70, 67 steps in total.
        If wc_versaoatualiza = "3.40" Then
            If atualiza_versao_340_341("3.41") = False Then Return False
            wc_versaoatualiza = "3.41"
        End If
        If wc_versaoatualiza = "3.41" Then
            If atualiza_versao_341_342("3.42") = False Then Return False
            wc_versaoatualiza = "3.42"
        End If
        If wc_versaoatualiza = "3.42" Then
            If atualiza_versao_342_343("3.43") = False Then Return False
            wc_versaoatualiza = "3.43"
        End If
        If wc_versaoatualiza = "3.43" Then
            If atualiza_versao_343_344("3.44") = False Then Return False
            wc_versaoatualiza = "3.44"
        End If
        If wc_versaoatualiza = "3.44" Then
            If atualiza_versao_344_345("3.45") = False Then Return False
            wc_versaoatualiza = "3.45"
        End If
        If wc_versaoatualiza = "3.45" Then
            If atualiza_versao_345_346("3.46") = False Then Return False
            wc_versaoatualiza = "3.46"
        End If
        If wc_versaoatualiza = "3.46" Then
            If atualiza_versao_346_347("3.47") = False Then Return False
            wc_versaoatualiza = "3.47"
        End If
        If wc_versaoatualiza = "3.47" Then
            If atualiza_versao_347_348("3.48") = False Then Return False
            wc_versaoatualiza = "3.48"
        End If
        If wc_versaoatualiza = "3.48" Then
            If atualiza_versao_348_349("3.49") = False Then Return False
            wc_versaoatualiza = "3.49"
        End If
        If wc_versaoatualiza = "3.49" Then
            If atualiza_versao_349_350("3.50") = False Then Return False
            wc_versaoatualiza = "3.50"
        End If
        If wc_versaoatualiza = "3.50" Then
            If atualiza_versao_350_351("3.51") = False Then Return False
            wc_versaoatualiza = "3.51"
        End If
        If wc_versaoatualiza = "3.51" Then
            If atualiza_versao_351_352("3.52") = False Then Return False
            wc_versaoatualiza = "3.52"
        End If
        If wc_versaoatualiza = "3.52" Then
            ' Jump from 3.52 straight to 4.00. The next block must test "4.00".
            If atualiza_versao_352_400("4.00") = False Then Return False
            ' Stored versions 3.53 to 3.99 match no block and end at the incompatibility message.
            wc_versaoatualiza = "4.00"
        End If
        ' From 4.00 to 4.47 the versions are consecutive, so each of those values enters the chain
        ' at its own block.
        If wc_versaoatualiza = "4.00" Then
            If atualiza_versao_400_401("4.01") = False Then Return False
            wc_versaoatualiza = "4.01"
        End If
        If wc_versaoatualiza = "4.01" Then
            If atualiza_versao_401_402("4.02") = False Then Return False
            wc_versaoatualiza = "4.02"
        End If
        If wc_versaoatualiza = "4.02" Then
            If atualiza_versao_402_403("4.03") = False Then Return False
            wc_versaoatualiza = "4.03"
        End If
        If wc_versaoatualiza = "4.03" Then
            If atualiza_versao_403_404("4.04") = False Then Return False
            wc_versaoatualiza = "4.04"
        End If
        If wc_versaoatualiza = "4.04" Then
            If atualiza_versao_404_405("4.05") = False Then Return False
            wc_versaoatualiza = "4.05"
        End If
        If wc_versaoatualiza = "4.05" Then
            If atualiza_versao_405_406("4.06") = False Then Return False
            wc_versaoatualiza = "4.06"
        End If
        If wc_versaoatualiza = "4.06" Then
            If atualiza_versao_406_407("4.07") = False Then Return False
            wc_versaoatualiza = "4.07"
        End If
        If wc_versaoatualiza = "4.07" Then
            If atualiza_versao_407_408("4.08") = False Then Return False
            wc_versaoatualiza = "4.08"
        End If
        If wc_versaoatualiza = "4.08" Then
            If atualiza_versao_408_409("4.09") = False Then Return False
            wc_versaoatualiza = "4.09"
        End If
        If wc_versaoatualiza = "4.09" Then
            If atualiza_versao_409_410("4.10") = False Then Return False
            wc_versaoatualiza = "4.10"
        End If
        If wc_versaoatualiza = "4.10" Then
            If atualiza_versao_410_411("4.11") = False Then Return False
            wc_versaoatualiza = "4.11"
        End If
        If wc_versaoatualiza = "4.11" Then
            If atualiza_versao_411_412("4.12") = False Then Return False
            wc_versaoatualiza = "4.12"
        End If
        If wc_versaoatualiza = "4.12" Then
            If atualiza_versao_412_413("4.13") = False Then Return False
            wc_versaoatualiza = "4.13"
        End If
        If wc_versaoatualiza = "4.13" Then
            If atualiza_versao_413_414("4.14") = False Then Return False
            wc_versaoatualiza = "4.14"
        End If
        If wc_versaoatualiza = "4.14" Then
            If atualiza_versao_414_415("4.15") = False Then Return False
            wc_versaoatualiza = "4.15"
        End If
        If wc_versaoatualiza = "4.15" Then
            If atualiza_versao_415_416("4.16") = False Then Return False
            wc_versaoatualiza = "4.16"
        End If
        If wc_versaoatualiza = "4.16" Then
            If atualiza_versao_416_417("4.17") = False Then Return False
            wc_versaoatualiza = "4.17"
        End If
        If wc_versaoatualiza = "4.17" Then
            If atualiza_versao_417_418("4.18") = False Then Return False
            wc_versaoatualiza = "4.18"
        End If
        If wc_versaoatualiza = "4.18" Then
            If atualiza_versao_418_419("4.19") = False Then Return False
            wc_versaoatualiza = "4.19"
        End If
        ' Example: stored 4.19 runs 28 steps to reach 4.47, then the last seven, 35 in total, and
        ' returns True if all succeed.
        If wc_versaoatualiza = "4.19" Then
            If atualiza_versao_419_420("4.20") = False Then Return False
            wc_versaoatualiza = "4.20"
        End If
        If wc_versaoatualiza = "4.20" Then
            If atualiza_versao_420_421("4.21") = False Then Return False
            wc_versaoatualiza = "4.21"
        End If
        If wc_versaoatualiza = "4.21" Then
            If atualiza_versao_421_422("4.22") = False Then Return False
            wc_versaoatualiza = "4.22"
        End If
        If wc_versaoatualiza = "4.22" Then
            If atualiza_versao_422_423("4.23") = False Then Return False
            wc_versaoatualiza = "4.23"
        End If
        If wc_versaoatualiza = "4.23" Then
            If atualiza_versao_423_424("4.24") = False Then Return False
            wc_versaoatualiza = "4.24"
        End If
        If wc_versaoatualiza = "4.24" Then
            If atualiza_versao_424_425("4.25") = False Then Return False
            wc_versaoatualiza = "4.25"
        End If
        If wc_versaoatualiza = "4.25" Then
            If atualiza_versao_425_426("4.26") = False Then Return False
            wc_versaoatualiza = "4.26"
        End If
        If wc_versaoatualiza = "4.26" Then
            If atualiza_versao_426_427("4.27") = False Then Return False
            wc_versaoatualiza = "4.27"
        End If
        If wc_versaoatualiza = "4.27" Then
            If atualiza_versao_427_428("4.28") = False Then Return False
            wc_versaoatualiza = "4.28"
        End If
        If wc_versaoatualiza = "4.28" Then
            If atualiza_versao_428_429("4.29") = False Then Return False
            wc_versaoatualiza = "4.29"
        End If
        If wc_versaoatualiza = "4.29" Then
            If atualiza_versao_429_430("4.30") = False Then Return False
            wc_versaoatualiza = "4.30"
        End If
        If wc_versaoatualiza = "4.30" Then
            If atualiza_versao_430_431("4.31") = False Then Return False
            wc_versaoatualiza = "4.31"
        End If
        If wc_versaoatualiza = "4.31" Then
            If atualiza_versao_431_432("4.32") = False Then Return False
            wc_versaoatualiza = "4.32"
        End If
        If wc_versaoatualiza = "4.32" Then
            If atualiza_versao_432_433("4.33") = False Then Return False
            wc_versaoatualiza = "4.33"
        End If
        If wc_versaoatualiza = "4.33" Then
            If atualiza_versao_433_434("4.34") = False Then Return False
            wc_versaoatualiza = "4.34"
        End If
        If wc_versaoatualiza = "4.34" Then
            If atualiza_versao_434_435("4.35") = False Then Return False
            wc_versaoatualiza = "4.35"
        End If
        If wc_versaoatualiza = "4.35" Then
            If atualiza_versao_435_436("4.36") = False Then Return False
            wc_versaoatualiza = "4.36"
        End If
        If wc_versaoatualiza = "4.36" Then
            If atualiza_versao_436_437("4.37") = False Then Return False
            wc_versaoatualiza = "4.37"
        End If
        If wc_versaoatualiza = "4.37" Then
            If atualiza_versao_437_438("4.38") = False Then Return False
            wc_versaoatualiza = "4.38"
        End If
        If wc_versaoatualiza = "4.38" Then
            If atualiza_versao_438_439("4.39") = False Then Return False
            wc_versaoatualiza = "4.39"
        End If
        If wc_versaoatualiza = "4.39" Then
            If atualiza_versao_439_440("4.40") = False Then Return False
            wc_versaoatualiza = "4.40"
        End If
        ' Blocks test only strings, not the function called. The function named in a block must
        ' really move the schema from the tested version to the version assigned after it.
        If wc_versaoatualiza = "4.40" Then
            If atualiza_versao_440_441("4.41") = False Then Return False
            wc_versaoatualiza = "4.41"
        End If
        If wc_versaoatualiza = "4.41" Then
            If atualiza_versao_441_442("4.42") = False Then Return False
            wc_versaoatualiza = "4.42"
        End If
        If wc_versaoatualiza = "4.42" Then
            If atualiza_versao_442_443("4.43") = False Then Return False
            wc_versaoatualiza = "4.43"
        End If
        If wc_versaoatualiza = "4.43" Then
            If atualiza_versao_443_444("4.44") = False Then Return False
            wc_versaoatualiza = "4.44"
        End If
        If wc_versaoatualiza = "4.44" Then
            If atualiza_versao_444_445("4.45") = False Then Return False
            wc_versaoatualiza = "4.45"
        End If
        If wc_versaoatualiza = "4.45" Then
            If atualiza_versao_445_446("4.46") = False Then Return False
            wc_versaoatualiza = "4.46"
        End If
        If wc_versaoatualiza = "4.46" Then
            If atualiza_versao_446_447("4.47") = False Then Return False
            wc_versaoatualiza = "4.47"
        End If
        If wc_versaoatualiza = "4.47" Then
            ' Jump from 4.47 to 4.50.
            If atualiza_versao_447_450("4.50") = False Then Return False
            ' A stored 4.48 or 4.49 matches no block, because the chain jumps from 4.47 to 4.50.
            wc_versaoatualiza = "4.50"
        End If
        ' Example: stored 4.47 runs 447_450, 450_451, 451_452, 452_460, 460_461, 461_462 and
        ' 462_470, seven steps, and returns True.
        If wc_versaoatualiza = "4.50" Then
            If atualiza_versao_450_451("4.51") = False Then Return False
            wc_versaoatualiza = "4.51"
        End If
        If wc_versaoatualiza = "4.51" Then
            If atualiza_versao_451_452("4.52") = False Then Return False
            wc_versaoatualiza = "4.52"
        End If
        If wc_versaoatualiza = "4.52" Then
            ' Jump from 4.52 to 4.60.
            If atualiza_versao_452_460("4.60") = False Then Return False
            ' Stored 4.53 to 4.59 match no block either, and neither do 4.63 to 4.69 after the
            ' next gap.
            wc_versaoatualiza = "4.60"
        End If
        If wc_versaoatualiza = "4.60" Then
            If atualiza_versao_460_461("4.61") = False Then Return False
            wc_versaoatualiza = "4.61"
        End If
        If wc_versaoatualiza = "4.61" Then
            If atualiza_versao_461_462("4.62") = False Then Return False
            wc_versaoatualiza = "4.62"
        End If
        If wc_versaoatualiza = "4.62" Then
            ' Last step. Its target must equal the version tested in the early return above.
            If atualiza_versao_462_470("4.70") = False Then Return False
            ' The local value reaches 4.70 only when every step from the starting version
            ' succeeded, because any failure returned above.
            wc_versaoatualiza = "4.70"
        End If
        '
        If Trim(wc_versaomdb) = Trim(wc_versaoatualiza) Then
            ' The user is sent to download the current release instead of running against an
            ' unknown schema.
            mensagem("A versão de seu sistema está incompatível com a do banco de dados. Por favor acesse nosso site (www.atualizacoes.example) e faça a atualização.")
            ' No step ran, so nothing was written. wc_versaomdb still holds the value read, and
            ' the caller gets the same False as for a failed step.
            Return False
        End If

        ' At least one step ran and the database now stands at 4.70.
        Return True
    End Function

    ''' <summary>
    ''' Applies the 3.00 -&gt; 3.10 changes in one transaction. It writes the new version and adds
    ''' access options under tab 10. It adds parameter 80 (order or search clients by code, default
    ''' 'N') and access tab 1000 'EXTRAS' with its proposal options. It also adds a help entry for
    ''' frmRelatorioClientes and the replica column on pen_pedido. Any failure rolls back everything
    ''' and returns False, leaving the stored version at 3.00.
    ''' </summary>
    Public Function atualiza_versao_300_310(ByVal wc_versaotroca As String) As Boolean
        ' Eight commands share the connection cn. Each one is bound to the same transaction below
        ' before anything runs.
        Dim ln_cmdversao As New OleDb.OleDbCommand
        ln_cmdversao.Connection = cn
        ' OleDbCommand binds parameters by position, not by name. The single parameter added below
        ' fills @pversao.
        ln_cmdversao.CommandText = "update parametros set versao=@pversao"
        ' VarChar parameter holding the target passed in by atualiza_versao, here "3.10".
        ln_cmdversao.Parameters.Add("pversao", OleDb.OleDbType.VarChar)
        ln_cmdversao.Parameters("pversao").Value = wc_versaotroca
        '
        Dim ln_cmdacesso As New OleDb.OleDbCommand
        ' The access, parameter, tab, extras and help commands get their SQL inside the Try, just
        ' before each execution. The version and replica commands get theirs here.
        ln_cmdacesso.Connection = cn
        '
        Dim ln_cmdparametro As New OleDb.OleDbCommand
        ln_cmdparametro.Connection = cn
        '
        Dim ln_cmdguia As New OleDb.OleDbCommand
        ln_cmdguia.Connection = cn
        '
        Dim ln_cmdacessoextras As New OleDb.OleDbCommand
        ln_cmdacessoextras.Connection = cn
        '
        Dim ln_cmdhelp As New OleDb.OleDbCommand
        ln_cmdhelp.Connection = cn
        '
        Dim ln_cmdreplica_bd As New OleDb.OleDbCommand
        ln_cmdreplica_bd.Connection = cn
        ' The column is added with default N.
        ln_cmdreplica_bd.CommandText = "alter table pen_pedido add replica char(01) default N"
        '
        Dim ln_cmdreplica_tb As New OleDb.OleDbCommand
        ln_cmdreplica_tb.Connection = cn
        ' Every existing row is set to 'N', so rows written before the column existed hold the
        ' same value as the default.
        ln_cmdreplica_tb.CommandText = "update pen_pedido set replica='N'"
        '
        Try
            ' A failure to open returns False before any transaction exists, so there is nothing
            ' to roll back.
            abrir_cn()
        Catch ex As Exception
            ' Whatever state abrir_cn left, the connection is closed before returning, so the next
            ' attempt starts from a closed connection.
            If cn.State = ConnectionState.Open Then cn.Close()
            Return False
        End Try
        '
        Dim tr As OleDb.OleDbTransaction = cn.BeginTransaction

        ' OleDb will not execute a command on a connection with a pending local transaction unless
        ' the command's Transaction is set, so all eight commands are bound before the first
        ' ExecuteNonQuery.
        ln_cmdversao.Transaction = tr
        ln_cmdacesso.Transaction = tr
        ln_cmdparametro.Transaction = tr
        ln_cmdguia.Transaction = tr
        ln_cmdacessoextras.Transaction = tr
        ln_cmdhelp.Transaction = tr
        ln_cmdreplica_bd.Transaction = tr
        ln_cmdreplica_tb.Transaction = tr
        Try
            ' The version is written first but commits only together with the other changes. It
            ' never advances without them.
            ln_cmdversao.ExecuteNonQuery()
            ' Tab 10 option keys 55 and 95 must not already exist, or the insert fails and the
            ' whole step rolls back.
            ln_cmdacesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (10,55,'','IMPRIMIR FICHA DO CLIENTE')"
            ' ln_cmdacesso is reused: its CommandText is replaced before each execution, and each
            ' insert runs once.
            ln_cmdacesso.ExecuteNonQuery()
            ln_cmdacesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (10,95,'','RELATÓRIO DE CLIENTES')"
            ln_cmdacesso.ExecuteNonQuery()
            '
            ln_cmdparametro.CommandText = "insert into parametros_opcoes (codigo,descricao,valor) values (80,'Ordenar/Buscar clientes por código. Terá efeito após fechar o sistema e entrar novamente.','N')"
            ' A duplicate codigo 80 in parametros_opcoes would fail this insert and roll back the
            ' step.
            ln_cmdparametro.ExecuteNonQuery()
            '
            ln_cmdguia.CommandText = "insert into  acesso_guias (chaveguia,descricao) values (1000,'EXTRAS')"
            ' Tab 1000 is inserted before the options that name it as chaveguia.
            ln_cmdguia.ExecuteNonQuery()
            ' The options under tab 1000 use keys 10 to 110 in steps of 10 (11 options), all with
            ' subguia 'PROPOSTAS DE SEGUROS'.
            ln_cmdacessoextras.CommandText = "insert into  acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (1000,10,'PROPOSTAS DE SEGUROS','LANÇAR SEGURO NOVO')"
            ln_cmdacessoextras.ExecuteNonQuery()
            ln_cmdacessoextras.CommandText = "insert into  acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (1000,20,'PROPOSTAS DE SEGUROS','ALTERAR PROPOSTA')"
            ln_cmdacessoextras.ExecuteNonQuery()
            ln_cmdacessoextras.CommandText = "insert into  acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (1000,30,'PROPOSTAS DE SEGUROS','RENOVAR SEGURO')"
            ln_cmdacessoextras.ExecuteNonQuery()
            ln_cmdacessoextras.CommandText = "insert into  acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (1000,40,'PROPOSTAS DE SEGUROS','ENDOSSAR SEGURO')"
            ln_cmdacessoextras.ExecuteNonQuery()
            ln_cmdacessoextras.CommandText = "insert into  acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (1000,50,'PROPOSTAS DE SEGUROS','CANCELAR SEGURO')"
            ln_cmdacessoextras.ExecuteNonQuery()
            ln_cmdacessoextras.CommandText = "insert into  acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (1000,60,'PROPOSTAS DE SEGUROS','LANÇAR PROPOSTAS ANTERIORES')"
            ln_cmdacessoextras.ExecuteNonQuery()
            ln_cmdacessoextras.CommandText = "insert into  acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (1000,70,'PROPOSTAS DE SEGUROS','ALTERAR STATUS DA PROPOSTA')"
            ln_cmdacessoextras.ExecuteNonQuery()
            ln_cmdacessoextras.CommandText = "insert into  acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (1000,80,'PROPOSTAS DE SEGUROS','EXCLUIR PROPOSTA')"
            ln_cmdacessoextras.ExecuteNonQuery()
            ln_cmdacessoextras.CommandText = "insert into  acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (1000,90,'PROPOSTAS DE SEGUROS','IMPRIMIR ITENS')"
            ln_cmdacessoextras.ExecuteNonQuery()
            ln_cmdacessoextras.CommandText = "insert into  acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (1000,100,'PROPOSTAS DE SEGUROS','LANÇAR FATURA DE SEGUROS PESSOAIS')"
            ln_cmdacessoextras.ExecuteNonQuery()
            ln_cmdacessoextras.CommandText = "insert into  acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (1000,110,'PROPOSTAS DE SEGUROS','VISUALIZAR COMISSÃO NA ALTERAÇÃO DE PROPOSTA')"
            ln_cmdacessoextras.ExecuteNonQuery()
            '
            ln_cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmRelatorioClientes','0162','Relatório de Clientes')"
            ' nomeformulario holds a form name, the same kind of value the pctHelp handlers put in
            ' wc_formhelp, and links it to the nomehtm value given here.
            ln_cmdhelp.ExecuteNonQuery()
            '
            ln_cmdreplica_bd.ExecuteNonQuery()
            ' This update must follow the alter. Run first, it would name a column that does not
            ' yet exist, fail, and roll back the whole step.
            ln_cmdreplica_tb.ExecuteNonQuery()
            ' The commit must come before Close, because closing a connection with a pending
            ' transaction rolls it back and would discard every change above.
            tr.Commit()
            cn.Close()
            ' Success is returned through the function name, and only after the commit.
            atualiza_versao_300_310 = True

        Catch ex As Exception
            ' The rollback runs before the close, because closing the connection would discard the
            ' transaction object's context.
            tr.Rollback()
            ' After the rollback the connection ends closed, as on the success path, so the next
            ' abrir_cn starts from a closed connection.
            If cn.State = ConnectionState.Open Then cn.Close()
            Return False
        End Try
        '
    End Function

    ''' <summary>
    ''' The 3.10 -&gt; 3.11 step returns whatever troca_versao returns for the target version. False
    ''' stops the chain in atualiza_versao.
    ''' </summary>
    Public Function atualiza_versao_310_311(ByVal wc_versaotroca As String) As Boolean
        ' This step adds no tables, columns or rows of its own. Only troca_versao runs, given
        ' "3.11".
        Return troca_versao(wc_versaotroca)
    End Function

End Class
