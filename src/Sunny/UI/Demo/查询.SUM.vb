' Computes the statistics for the 查询 page from four grids and writes them into text boxes. SUM
' first runs many PLINQ counts over the jbxxDGV rows. It then makes one sequential pass over those
' rows to collect APACHE II bands, the septic-shock sex and age breakdown, and the antimicrobial
' and infection counters; the KjymdCB and GrxxkCB check boxes narrow some of these filters. After
' that it tallies BundleDGV items, GrwswDGV diagnoses and organisms, and per-patient VTE figures
' grouped by 唯一值 from VTEDGV's DataTable. Results go out through UpdateQZ and UpdateQZpf or are
' written directly, and boxes used as bases (grxxka, gr1a, KjywsyrsTBa, pg1TBa) are filled before
' the calls that take them. RsTB is only read, so it must already hold numeric text.
Namespace Sunny.UI.Demo
    Partial Public Class 查询
        Inherits UIPage

        ''' <summary>
        ''' Every cell is read by column name and mostly through Value.ToString(). Each named column
        ''' must therefore exist in its grid, since the name indexer throws ArgumentException
        ''' otherwise, and each read value must be non-null. Integer text goes through
        ''' Convert.ToInt32, Int32.Parse or CInt, which need numeric text.
        ''' </summary>
        Private Sub SUM()

            ' query is a lazy cast over jbxxDGV.Rows. Each AsParallel().Count below enumerates the
            ' rows again and splits the work across threads, and no count depends on another, so
            ' the counting statements can be reordered.
            Dim query = jbxxDGV.Rows.Cast(Of DataGridViewRow)()
            ' A row counts as 男 only on an exact match. WomenTB is later derived as visible rows
            ' minus this count, so any other value, including an empty one, ends up on the women's
            ' side: 10 visible rows with 6 男 show 4.
            Dim ManCount = query.AsParallel().Count(Function(row) row.Cells("性别").Value.ToString() = "男")
            Dim swNum = query.AsParallel().AsParallel().Count(Function(row) row.Cells("出科科室").Value.ToString() = "死亡")
            Dim swNumB = query.AsParallel().Count(Function(row) row.Cells("出科科室").Value.ToString() = "出院（放弃）")
            ' An empty 出科科室 marks a row with no departure yet. This count is shown in WckTB and is
            ' subtracted from the base of the 48h重返ICU rate.
            Dim WckCount = query.AsParallel().Count(Function(row) row.Cells("出科科室").Value.ToString() = "")
            ' SwfqTB shows this sum, and SjswlTB is computed from it. swNum on its own is also
            ' subtracted from the 48h重返ICU base.
            Dim swfqCount As Integer = swNum + swNumB
            ' Convert.ToInt32 rounds a Double or Decimal cell to the nearest integer, ties to
            ' even, so 29.5 becomes 30 and counts while 28.5 becomes 28. A text cell must hold a
            ' whole number.
            Dim zy30Count = query.AsParallel().Count(Function(row) Convert.ToInt32(row.Cells("住院天数").Value) >= 30)
            ' Summed sequentially as Decimal over a fresh cast of the rows. Convert.ToDecimal
            ' keeps fractional days, so, unlike the ≥30 test above, no rounding applies here. The
            ' total is shown in zcrsTB.
            Dim IntSum As Decimal = jbxxDGV.Rows.Cast(Of DataGridViewRow)().Sum(Function(row) Convert.ToDecimal(row.Cells("住院天数").Value))
            ' Blank score text means the score is absent. This count and the three after it are
            ' all taken over RsTB.
            Dim SOFANum = query.AsParallel().Count(Function(row) row.Cells("SOFA").Value.ToString() <> "")
            Dim NUTRICNum = query.AsParallel().Count(Function(d) d.Cells("NUTRIC").Value.ToString() <> "")
            ' zt1 counts a row once if any of NRS, CPOT or BPS is filled. zt below does the same
            ' for RASS or SAS.
            Dim zt1 = query.AsParallel().Count(Function(d) d.Cells("NRS").Value.ToString() <> "" OrElse d.Cells("CPOT").Value.ToString() <> "" OrElse d.Cells("BPS").Value.ToString() <> "")
            Dim zt = query.AsParallel().Count(Function(d) d.Cells("RASS").Value.ToString() <> "" OrElse d.Cells("SAS").Value.ToString() <> "")
            Dim JxnssCount1 = query.AsParallel().Count(Function(d) d.Cells("急性脑损伤").Value.ToString() = "是")
            ' Shown later against jxnssTB1a, but this filter does not require 急性脑损伤 = 是: every row
            ' with GCS or FOUR filled is counted.
            Dim JxnssCount2 = query.AsParallel().Count(Function(d) d.Cells("GCS").Value.ToString() <> "" OrElse d.Cells("FOUR").Value.ToString() <> "")
            ' EnCount1 is the base for the 48h内EN figure: rows with at least two days after
            ' Convert.ToInt32 rounding. EnCount2 applies the same day filter plus 48h内EN = 是, so
            ' it can never exceed EnCount1.
            Dim EnCount1 = query.AsParallel().Count(Function(d) Convert.ToInt32(d.Cells("住院天数").Value) >= 2)
            Dim EnCount2 = query.AsParallel().Count(Function(d) d.Cells("48h内EN").Value.ToString() = "是" AndAlso Convert.ToInt32(d.Cells("住院天数").Value) >= 2)
            ' Uses the same exact 是 test as the septic-shock branch of the row loop, so sumSZ and
            ' sumNS can never exceed this count.
            Dim GrxxkCount = query.AsParallel().Count(Function(d) d.Cells("感染性休克").Value.ToString() = "是")
            Dim Bundle1Count = query.AsParallel().Count(Function(d) d.Cells("1hBundle").Value.ToString() = "是")
            Dim Bundle3Count = query.AsParallel().Count(Function(d) d.Cells("3hBundle").Value.ToString() = "是")
            Dim Bundle6Count = query.AsParallel().Count(Function(d) d.Cells("6hBundle").Value.ToString() = "是")
            ' Requires all three bundles to be 是, so each single-bundle count above is at least
            ' this value.
            Dim Bundle136Count = query.AsParallel().Count(Function(d) d.Cells("1hBundle").Value.ToString() = "是" AndAlso d.Cells("3hBundle").Value.ToString() = "是" AndAlso d.Cells("6hBundle").Value.ToString() = "是")

            ' Filled in the row loop. shNum1 to shNum10 and zrtCount8 count antimicrobial use and
            ' pathogen tests, limited to 抗菌药目的 = 治疗 when KjymdCB is checked.
            Dim shNum1 As Integer = 0
            Dim shNum2 As Integer = 0
            Dim shNum3 As Integer = 0
            Dim shNum4 As Integer = 0
            Dim shNum5 As Integer = 0
            Dim shNum6 As Integer = 0
            Dim shNum7 As Integer = 0
            Dim shNum8 As Integer = 0
            Dim shNum9 As Integer = 0
            Dim shNum10 As Integer = 0
            Dim zrtCount8 As Integer = 0

            ' The airway counts form a chain of bases. 拔管 is shown against 人工气道, and 非计划拔管 and
            ' 48h再插管 are shown against 拔管.
            Dim RgqdCount = query.AsParallel().Count(Function(d) d.Cells("人工气道").Value.ToString() = "是")
            Dim QgbgCount = query.AsParallel().Count(Function(d) d.Cells("拔管").Value.ToString() = "是")
            Dim FjhbgCount = query.AsParallel().Count(Function(d) d.Cells("非计划拔管").Value.ToString() = "是")
            Dim Zbg48Count = query.AsParallel().Count(Function(d) d.Cells("48h再插管").Value.ToString() = "是")
            ' 非计划转入ICU is taken over RsTB. 48h重返ICU uses a reduced base computed near the end of
            ' the method.
            Dim FjhzrCount = query.AsParallel().Count(Function(d) d.Cells("非计划转入ICU").Value.ToString() = "是")
            Dim Cf48Count = query.AsParallel().Count(Function(d) d.Cells("48h重返ICU").Value.ToString() = "是")
            Dim VTECount = query.AsParallel().Count(Function(d) d.Cells("VTE").Value.ToString() = "是")
            Dim DVTCount = query.AsParallel().Count(Function(d) d.Cells("DVT").Value.ToString() = "是")
            Dim PECount = query.AsParallel().Count(Function(d) d.Cells("PE").Value.ToString() = "是")

            ' ApacheNum and ApacheIISum cover scores of 15 or more. The five band counters split
            ' all rows by score, and each is paired with a Decimal sum of the rows' R values for
            ' UpdateQZpf.
            Dim ApacheNum As Integer = 0
            Dim ApacheII0to10Sum As Integer = 0
            Dim ApacheII10to15Sum As Integer = 0
            Dim ApacheII15to20Sum As Integer = 0
            Dim ApacheII20to25Sum As Integer = 0
            Dim ApacheII25Sum As Integer = 0
            Dim ApacheIISum As Decimal
            ApacheIISum = 0
            Dim ApacheII0to10sum2 As Decimal
            ApacheII0to10sum2 = 0
            Dim ApacheII10to15sum2 As Decimal
            ApacheII10to15sum2 = 0
            Dim ApacheII15to20sum2 As Decimal
            ApacheII15to20sum2 = 0
            Dim ApacheII20to25sum2 As Decimal
            ApacheII20to25sum2 = 0
            Dim ApacheII25sum2 As Decimal
            ApacheII25sum2 = 0
            ' sumSZ, sumNS, sumCR and sumText1 to sumText7 hold the sex and age breakdown of
            ' septic-shock rows only, and are shown over grxxka.
            Dim sumSZ As Integer = 0
            Dim sumNS As Integer = 0
            Dim sumCR As Integer = 0
            Dim sumText1 As Integer = 0
            Dim sumText2 As Integer = 0
            Dim sumText3 As Integer = 0
            Dim sumText4 As Integer = 0
            Dim sumText5 As Integer = 0
            Dim sumText6 As Integer = 0
            Dim sumText7 As Integer = 0
            ' zrtCount1 to zrtCount7 (there is no 4) count infection flags. TEXT14 to TEXT16 total
            ' the device days that serve as bases for the VAP, CRBSI and CAUTI rates per 1000
            ' days.
            Dim zrtCount1 As Integer = 0
            Dim zrtCount2 As Integer = 0
            Dim zrtCount3 As Integer = 0
            Dim zrtCount5 As Integer = 0
            Dim zrtCount6 As Integer = 0
            Dim zrtCount7 As Integer = 0
            Dim TEXT14 As Decimal
            TEXT14 = 0
            Dim TEXT15 As Decimal
            TEXT15 = 0
            Dim TEXT16 As Decimal
            TEXT16 = 0

            ' The ARDS subgroup counts are all shown over RsTB, not over ARDS1.
            Dim ARDS1 = query.AsParallel().Count(Function(d) d.Cells("ARDS").Value.ToString() = "是")
            Dim ARDS2 = query.AsParallel().Count(Function(d) d.Cells("ARDS小潮气量").Value.ToString() = "是")
            Dim ARDS3 = query.AsParallel().Count(Function(d) d.Cells("ARDS俯卧位通气").Value.ToString() = "是")

            ' The grid's DataSource is converted to DataTable by late binding, so the grid must be
            ' bound to a DataTable. The queries on it read the table, not the grid rows.
            Dim PageData As DataTable = jbxxDGV.DataSource
            Dim qtText As String = qtCBB.Text
            ' 查询数据并进行分组
            Dim dynamicQt = From row In PageData.AsEnumerable()
                            Where row.Field(Of String)("自定义") = qtText
                            Group By id = row.Field(Of String)("唯一值") Into Group
                            Select id
            ' dynamicQt is lazy and runs only here. Grouping by 唯一值 makes the count distinct per
            ' patient: three rows sharing a 唯一值 with a matching 自定义 add 1. With no selection, both
            ' boxes are cleared instead.
            If qtText <> "" Then
                Dim tatolcsQtCount = dynamicQt.Count()
                UpdateQZ(tatolcsQtCount, qtTBa, RsTB, qtTBb)
            Else
                qtTBa.Text = ""
                qtTBb.Text = ""
            End If

            ' One sequential pass over jbxxDGV fills every counter declared above. The two check
            ' boxes are read on each row and switch which branch of filters applies.
            For Each row As DataGridViewRow In jbxxDGV.Rows
                ' A score of 15 or more counts twice, once in ApacheNum and once in its band. A
                ' score of 17 with R 0.3 adds 1 to ApacheNum and to ApacheII15to20Sum, and 0.3 to
                ' both ApacheIISum and ApacheII15to20sum2.
                Dim ApacheIINum As Integer = Convert.ToInt32(row.Cells("ApacheII评分").Value)
                Dim ApacheIIRNum As Decimal = Convert.ToDecimal(row.Cells("R").Value)
                If ApacheIINum >= 15 Then
                    ApacheNum = ApacheNum + 1
                    ApacheIISum = ApacheIISum + ApacheIIRNum
                End If

                ' The bands are half-open and cover every integer, so exactly one is raised per
                ' row. A score of 10 falls in 10–15, 15 in 15–20 and 25 in the top band; negative
                ' values land in the lowest band.
                If ApacheIINum < 10 Then
                    ApacheII0to10Sum = ApacheII0to10Sum + 1
                    ApacheII0to10sum2 = ApacheII0to10sum2 + ApacheIIRNum
                ElseIf ApacheIINum >= 10 AndAlso ApacheIINum < 15 Then
                    ApacheII10to15Sum = ApacheII10to15Sum + 1
                    ApacheII10to15sum2 = ApacheII10to15sum2 + ApacheIIRNum
                ElseIf ApacheIINum >= 15 AndAlso ApacheIINum < 20 Then
                    ApacheII15to20Sum = ApacheII15to20Sum + 1
                    ApacheII15to20sum2 = ApacheII15to20sum2 + ApacheIIRNum
                ElseIf ApacheIINum >= 20 AndAlso ApacheIINum < 25 Then
                    ApacheII20to25Sum = ApacheII20to25Sum + 1
                    ApacheII20to25sum2 = ApacheII20to25sum2 + ApacheIIRNum
                ElseIf ApacheIINum >= 25 Then
                    ApacheII25Sum = ApacheII25Sum + 1
                    ApacheII25sum2 = ApacheII25sum2 + ApacheIIRNum
                End If

                ' Only septic-shock rows feed the sex and age breakdown. A 性别 other than 男 or 女
                ' adds to neither sex counter but still adds to an age band.
                If row.Cells("感染性休克").Value.ToString() = "是" Then
                    If row.Cells("性别").Value.ToString() = "男" Then
                        sumSZ = sumSZ + 1
                    ElseIf row.Cells("性别").Value.ToString() = "女" Then
                        sumNS = sumNS + 1
                    End If
                    ' Int32.Parse needs whole-number text. Under 18 goes to sumCR. 18–30, 31–40,
                    ' 41–50, 51–60 and 61–70 go to sumText1 to sumText5. 71–80, with 80 included,
                    ' goes to sumText6, so 80 lands in sumText6 and 81 in sumText7.
                    Dim bignum As Integer = Int32.Parse(row.Cells("年龄").Value.ToString())
                    If (bignum < 18) Then
                        sumCR = sumCR + 1
                    ElseIf (bignum >= 18 AndAlso bignum < 31) Then
                        sumText1 = sumText1 + 1
                    ElseIf (bignum >= 31 AndAlso bignum < 41) Then
                        sumText2 = sumText2 + 1
                    ElseIf (bignum >= 41 AndAlso bignum < 51) Then
                        sumText3 = sumText3 + 1
                    ElseIf (bignum >= 51 AndAlso bignum < 61) Then
                        sumText4 = sumText4 + 1
                    ElseIf (bignum >= 61 AndAlso bignum < 71) Then
                        sumText5 = sumText5 + 1
                    ElseIf (bignum >= 71 AndAlso bignum <= 80) Then
                        sumText6 = sumText6 + 1
                    Else
                        sumText7 = sumText7 + 1
                    End If
                End If

                ' When KjymdCB is checked, every antimicrobial and test counter also requires
                ' 抗菌药目的 = 治疗. When it is unchecked, the same flags are counted over all rows. The
                ' tests are independent, so one row can raise several counters.
                If KjymdCB.Checked = True Then
                    If row.Cells("抗菌药物").Value.ToString() = "是" AndAlso row.Cells("抗菌药目的").Value.ToString() = "治疗" Then
                        shNum1 = shNum1 + 1
                    End If
                    ' Drug counts of 1 and 2 are exact text matches; a value such as 01 matches
                    ' neither, though CInt would read it as 1.
                    If row.Cells("药物数").Value.ToString() = "1" AndAlso row.Cells("抗菌药目的").Value.ToString() = "治疗" Then
                        shNum2 = shNum2 + 1
                    End If
                    If row.Cells("药物数").Value.ToString() = "2" AndAlso row.Cells("抗菌药目的").Value.ToString() = "治疗" Then
                        shNum3 = shNum3 + 1
                    End If
                    ' CInt is the first operand of AndAlso, so it runs on every row. Every 药物数
                    ' must therefore be numeric text, even on rows whose 抗菌药目的 is not 治疗.
                    If CInt(row.Cells("药物数").Value.ToString()) >= 3 AndAlso row.Cells("抗菌药目的").Value.ToString() = "治疗" Then
                        shNum4 = shNum4 + 1
                    End If
                    If row.Cells("病原送检").Value.ToString() = "是" AndAlso row.Cells("抗菌药目的").Value.ToString() = "治疗" Then
                        shNum5 = shNum5 + 1
                    End If
                    If row.Cells("培养").Value.ToString() = "是" AndAlso row.Cells("抗菌药目的").Value.ToString() = "治疗" Then
                        shNum6 = shNum6 + 1
                    End If
                    If row.Cells("显微镜检查").Value.ToString() = "是" AndAlso row.Cells("抗菌药目的").Value.ToString() = "治疗" Then
                        shNum7 = shNum7 + 1
                    End If
                    If row.Cells("免疫学检测").Value.ToString() = "是" AndAlso row.Cells("抗菌药目的").Value.ToString() = "治疗" Then
                        shNum8 = shNum8 + 1
                    End If
                    If row.Cells("分子快速诊断").Value.ToString() = "是" AndAlso row.Cells("抗菌药目的").Value.ToString() = "治疗" Then
                        shNum9 = shNum9 + 1
                    End If
                    If row.Cells("相关标志物").Value.ToString() = "是" AndAlso row.Cells("抗菌药目的").Value.ToString() = "治疗" Then
                        shNum10 = shNum10 + 1
                    End If
                    ' 其他 is free text, so any non-empty value counts. It goes to zrtCount8, which
                    ' is shown as the sixth test figure over KjywsyrsTBa.
                    If row.Cells("其他").Value.ToString() <> "" AndAlso row.Cells("抗菌药目的").Value.ToString() = "治疗" Then
                        zrtCount8 = zrtCount8 + 1
                    End If
                Else
                    If row.Cells("抗菌药物").Value.ToString() = "是" Then
                        shNum1 = shNum1 + 1
                    End If
                    If row.Cells("药物数").Value.ToString() = "1" Then
                        shNum2 = shNum2 + 1
                    End If
                    If row.Cells("药物数").Value.ToString() = "2" Then
                        shNum3 = shNum3 + 1
                    End If
                    If CInt(row.Cells("药物数").Value.ToString()) >= 3 Then
                        shNum4 = shNum4 + 1
                    End If
                    If row.Cells("病原送检").Value.ToString() = "是" Then
                        shNum5 = shNum5 + 1
                    End If
                    If row.Cells("培养").Value.ToString() = "是" Then
                        shNum6 = shNum6 + 1
                    End If
                    If row.Cells("显微镜检查").Value.ToString() = "是" Then
                        shNum7 = shNum7 + 1
                    End If
                    If row.Cells("免疫学检测").Value.ToString() = "是" Then
                        shNum8 = shNum8 + 1
                    End If
                    If row.Cells("分子快速诊断").Value.ToString() = "是" Then
                        shNum9 = shNum9 + 1
                    End If
                    If row.Cells("相关标志物").Value.ToString() = "是" Then
                        shNum10 = shNum10 + 1
                    End If
                    If row.Cells("其他").Value.ToString() <> "" Then
                        zrtCount8 = zrtCount8 + 1
                    End If
                End If

                ' When GrxxkCB is checked, the infection counters and the device-day totals use
                ' septic-shock rows only. The VAP, CRBSI and CAUTI rates then refer to that
                ' subgroup in both numerator and base.
                If GrxxkCB.Checked = True Then
                    If row.Cells("是否感染").Value.ToString() = "是" AndAlso row.Cells("感染性休克").Value.ToString() = "是" Then
                        zrtCount1 = zrtCount1 + 1
                    End If
                    If row.Cells("院感").Value.ToString() = "是" AndAlso row.Cells("感染性休克").Value.ToString() = "是" Then
                        zrtCount2 = zrtCount2 + 1
                    End If
                    If row.Cells("耐药").Value.ToString() = "是" AndAlso row.Cells("感染性休克").Value.ToString() = "是" Then
                        zrtCount3 = zrtCount3 + 1
                    End If
                    If row.Cells("VAP").Value.ToString() = "是" AndAlso row.Cells("感染性休克").Value.ToString() = "是" Then
                        zrtCount5 = zrtCount5 + 1
                    End If
                    If row.Cells("CRBSI").Value.ToString() = "是" AndAlso row.Cells("感染性休克").Value.ToString() = "是" Then
                        zrtCount6 = zrtCount6 + 1
                    End If
                    If row.Cells("CAUTI").Value.ToString() = "是" AndAlso row.Cells("感染性休克").Value.ToString() = "是" Then
                        zrtCount7 = zrtCount7 + 1
                    End If
                    If row.Cells("感染性休克").Value?.ToString() = "是" Then
                        ' The ?. operator yields Nothing for a Nothing value, and
                        ' DBNull.Value.ToString() is empty, so either case adds 0 through the
                        ' IsNullOrEmpty test. Other text must parse as a decimal in the current
                        ' culture.
                        Dim valueCY As String = row.Cells("有创机械通气天数").Value?.ToString()
                        Dim valuePZ As String = row.Cells("留置血管内导管天数").Value?.ToString()
                        Dim valueNG As String = row.Cells("留置尿管天数").Value?.ToString()

                        TEXT14 += If(String.IsNullOrEmpty(valueCY), 0, Convert.ToDecimal(valueCY))
                        TEXT15 += If(String.IsNullOrEmpty(valuePZ), 0, Convert.ToDecimal(valuePZ))
                        TEXT16 += If(String.IsNullOrEmpty(valueNG), 0, Convert.ToDecimal(valueNG))
                    End If
                Else
                    If row.Cells("是否感染").Value.ToString() = "是" Then
                        zrtCount1 = zrtCount1 + 1
                    End If
                    If row.Cells("院感").Value.ToString() = "是" Then
                        zrtCount2 = zrtCount2 + 1
                    End If
                    If row.Cells("耐药").Value.ToString() = "是" Then
                        zrtCount3 = zrtCount3 + 1
                    End If
                    If row.Cells("VAP").Value.ToString() = "是" Then
                        zrtCount5 = zrtCount5 + 1
                    End If
                    If row.Cells("CRBSI").Value.ToString() = "是" Then
                        zrtCount6 = zrtCount6 + 1
                    End If
                    If row.Cells("CAUTI").Value.ToString() = "是" Then
                        zrtCount7 = zrtCount7 + 1
                    End If

                    ' Unchecked, device days are summed over every row, shock or not, with the
                    ' same null and empty handling as the checked branch.
                    Dim valueCY As String = row.Cells("有创机械通气天数").Value?.ToString()
                    Dim valuePZ As String = row.Cells("留置血管内导管天数").Value?.ToString()
                    Dim valueNG As String = row.Cells("留置尿管天数").Value?.ToString()

                    TEXT14 += If(String.IsNullOrEmpty(valueCY), 0, Convert.ToDecimal(valueCY))
                    TEXT15 += If(String.IsNullOrEmpty(valuePZ), 0, Convert.ToDecimal(valuePZ))
                    TEXT16 += If(String.IsNullOrEmpty(valueNG), 0, Convert.ToDecimal(valueNG))
                End If
            Next

            Dim tmp1 As Integer = 0
            Dim tmp2 As Integer = 0
            Dim tmp3 As Integer = 0
            Dim tmp4 As Integer = 0
            Dim tmp5 As Integer = 0
            Dim tmp6 As Integer = 0
            Dim tmp7 As Integer = 0
            Dim tmp8 As Integer = 0
            Dim tmp9 As Integer = 0
            Dim tmp10 As Integer = 0

            ' Each bundle item counts a row only when its cell reads exactly 是; the If yields 1
            ' for 是 and 0 for anything else. These ten counts come from BundleDGV, yet all are
            ' shown over grxxka.
            For Each row As DataGridViewRow In BundleDGV.Rows
                tmp1 += If(row.Cells("测定乳酸").Value.ToString() <> "是", 0, 1)
                tmp2 += If(row.Cells("留取血培养").Value.ToString() <> "是", 0, 1)
                tmp3 += If(row.Cells("广谱抗菌药物").Value.ToString() <> "是", 0, 1)
                tmp4 += If(row.Cells("开始液体复苏").Value.ToString() <> "是", 0, 1)
                tmp5 += If(row.Cells("血管活性药物").Value.ToString() <> "是", 0, 1)
                tmp6 += If(row.Cells("容量评估").Value.ToString() <> "是", 0, 1)
                tmp7 += If(row.Cells("病程记录").Value.ToString() <> "是", 0, 1)
                tmp8 += If(row.Cells("复测乳酸").Value.ToString() <> "是", 0, 1)
                tmp9 += If(row.Cells("CVP监测").Value.ToString() <> "是", 0, 1)
                tmp10 += If(row.Cells("ScVO2或SVO2监测").Value.ToString() <> "是", 0, 1)
            Next

            Dim total1 As Integer = 0
            Dim total2 As Integer = 0
            Dim total3 As Integer = 0
            Dim total4 As Integer = 0
            Dim total5 As Integer = 0
            Dim total6 As Integer = 0
            Dim total7 As Integer = 0
            Dim total8 As Integer = 0
            Dim total9 As Integer = 0

            ' selectedRows is lazy, so each Count below reruns the filter over GrwswDGV. With
            ' GrxxkCB unchecked, OrElse skips the 感染性休克 read and every row passes; when it is
            ' checked, only 是 rows pass. Each row yields one 诊断名称, so each total counts rows whose
            ' name exactly equals one label's text.
            Dim selectedRows = From row As DataGridViewRow In GrwswDGV.Rows.Cast(Of DataGridViewRow)()
                               Where GrxxkCB.Checked = False OrElse row.Cells("感染性休克").Value.ToString() = "是"
                               Select 诊断名称 = row.Cells("诊断名称").Value.ToString()

            ' 统计
            total1 = selectedRows.Count(Function(d) d = grbw1L.Text)
            total2 = selectedRows.Count(Function(d) d = grbw2L.Text)
            total3 = selectedRows.Count(Function(d) d = grbw3L.Text)
            total4 = selectedRows.Count(Function(d) d = grbw4L.Text)
            total5 = selectedRows.Count(Function(d) d = grbw5L.Text)
            total6 = selectedRows.Count(Function(d) d = grbw6L.Text)
            total7 = selectedRows.Count(Function(d) d = grbw7L.Text)
            total8 = selectedRows.Count(Function(d) d = grbw8L.Text)
            total9 = selectedRows.Count(Function(d) d = grbw9L.Text)

            Dim total11 As Integer = 0
            Dim total12 As Integer = 0
            Dim total13 As Integer = 0
            Dim total14 As Integer = 0
            Dim total15 As Integer = 0
            Dim total16 As Integer = 0
            Dim total17 As Integer = 0
            Dim total18 As Integer = 0
            Dim total19 As Integer = 0
            Dim total20 As Integer = 0

            ' Each of the four 微生物 columns is checked separately, so an organism in two columns of
            ' one row counts twice. With zbj1L.Text = A and columns A, empty, X, A, total11 gains
            ' 2, total20 gains 1 for X, and the empty cell adds nothing.
            For i As Integer = 0 To GrwswDGV.Rows.Count - 1
                Dim matchColumns() As String = {"微生物1", "微生物2", "微生物3", "微生物4"}

                For colIndex As Integer = 0 To 3
                    If GrxxkCB.Checked = False Then
                        If GrwswDGV.Rows(i).Cells(matchColumns(colIndex)).Value.ToString() = zbj1L.Text Then
                            total11 += 1
                        End If
                        If GrwswDGV.Rows(i).Cells(matchColumns(colIndex)).Value.ToString() = zbj2L.Text Then
                            total12 += 1
                        End If
                        If GrwswDGV.Rows(i).Cells(matchColumns(colIndex)).Value.ToString() = zbj3L.Text Then
                            total13 += 1
                        End If
                        If GrwswDGV.Rows(i).Cells(matchColumns(colIndex)).Value.ToString() = zbj4L.Text Then
                            total14 += 1
                        End If
                        If GrwswDGV.Rows(i).Cells(matchColumns(colIndex)).Value.ToString() = zbj5L.Text Then
                            total15 += 1
                        End If
                        If GrwswDGV.Rows(i).Cells(matchColumns(colIndex)).Value.ToString() = zbj6L.Text Then
                            total16 += 1
                        End If
                        If GrwswDGV.Rows(i).Cells(matchColumns(colIndex)).Value.ToString() = zbj7L.Text Then
                            total17 += 1
                        End If
                        If GrwswDGV.Rows(i).Cells(matchColumns(colIndex)).Value.ToString() = zbj8L.Text Then
                            total18 += 1
                        End If
                        If GrwswDGV.Rows(i).Cells(matchColumns(colIndex)).Value.ToString() = zbj9L.Text Then
                            total19 += 1
                        End If
                        ' total20 collects non-empty values that equal none of the nine label
                        ' texts. It uses And, which evaluates every comparison; with these Boolean
                        ' operands the result is the same as AndAlso.
                        If (GrwswDGV.Rows(i).Cells(matchColumns(colIndex)).Value.ToString() <> zbj1L.Text And GrwswDGV.Rows(i).Cells(matchColumns(colIndex)).Value.ToString() <> zbj2L.Text And GrwswDGV.Rows(i).Cells(matchColumns(colIndex)).Value.ToString() <> zbj3L.Text And
                            GrwswDGV.Rows(i).Cells(matchColumns(colIndex)).Value.ToString() <> zbj4L.Text And GrwswDGV.Rows(i).Cells(matchColumns(colIndex)).Value.ToString() <> zbj5L.Text And GrwswDGV.Rows(i).Cells(matchColumns(colIndex)).Value.ToString() <> zbj6L.Text And
                            GrwswDGV.Rows(i).Cells(matchColumns(colIndex)).Value.ToString() <> zbj7L.Text And GrwswDGV.Rows(i).Cells(matchColumns(colIndex)).Value.ToString() <> zbj8L.Text And
                                GrwswDGV.Rows(i).Cells(matchColumns(colIndex)).Value.ToString() <> zbj9L.Text And GrwswDGV.Rows(i).Cells(matchColumns(colIndex)).Value.ToString() <> "") Then
                            total20 += 1
                        End If
                    Else
                        ' When GrxxkCB is checked, each test also requires the row's 感染性休克 to be
                        ' 是, matching the diagnosis filter in selectedRows.
                        If GrwswDGV.Rows(i).Cells(matchColumns(colIndex)).Value.ToString() = zbj1L.Text And GrwswDGV.Rows(i).Cells("感染性休克").Value.ToString() = "是" Then
                            total11 += 1
                        End If
                        If GrwswDGV.Rows(i).Cells(matchColumns(colIndex)).Value.ToString() = zbj2L.Text And GrwswDGV.Rows(i).Cells("感染性休克").Value.ToString() = "是" Then
                            total12 += 1
                        End If
                        If GrwswDGV.Rows(i).Cells(matchColumns(colIndex)).Value.ToString() = zbj3L.Text And GrwswDGV.Rows(i).Cells("感染性休克").Value.ToString() = "是" Then
                            total13 += 1
                        End If
                        If GrwswDGV.Rows(i).Cells(matchColumns(colIndex)).Value.ToString() = zbj4L.Text And GrwswDGV.Rows(i).Cells("感染性休克").Value.ToString() = "是" Then
                            total14 += 1
                        End If
                        If GrwswDGV.Rows(i).Cells(matchColumns(colIndex)).Value.ToString() = zbj5L.Text And GrwswDGV.Rows(i).Cells("感染性休克").Value.ToString() = "是" Then
                            total15 += 1
                        End If
                        If GrwswDGV.Rows(i).Cells(matchColumns(colIndex)).Value.ToString() = zbj6L.Text And GrwswDGV.Rows(i).Cells("感染性休克").Value.ToString() = "是" Then
                            total16 += 1
                        End If
                        If GrwswDGV.Rows(i).Cells(matchColumns(colIndex)).Value.ToString() = zbj7L.Text And GrwswDGV.Rows(i).Cells("感染性休克").Value.ToString() = "是" Then
                            total17 += 1
                        End If
                        If GrwswDGV.Rows(i).Cells(matchColumns(colIndex)).Value.ToString() = zbj8L.Text And GrwswDGV.Rows(i).Cells("感染性休克").Value.ToString() = "是" Then
                            total18 += 1
                        End If
                        If GrwswDGV.Rows(i).Cells(matchColumns(colIndex)).Value.ToString() = zbj9L.Text And GrwswDGV.Rows(i).Cells("感染性休克").Value.ToString() = "是" Then
                            total19 += 1
                        End If
                        If (GrwswDGV.Rows(i).Cells(matchColumns(colIndex)).Value.ToString() <> zbj1L.Text And GrwswDGV.Rows(i).Cells(matchColumns(colIndex)).Value.ToString() <> zbj2L.Text And GrwswDGV.Rows(i).Cells(matchColumns(colIndex)).Value.ToString() <> zbj3L.Text And
                            GrwswDGV.Rows(i).Cells(matchColumns(colIndex)).Value.ToString() <> zbj4L.Text And GrwswDGV.Rows(i).Cells(matchColumns(colIndex)).Value.ToString() <> zbj5L.Text And GrwswDGV.Rows(i).Cells(matchColumns(colIndex)).Value.ToString() <> zbj6L.Text And
                                GrwswDGV.Rows(i).Cells(matchColumns(colIndex)).Value.ToString() <> zbj7L.Text And GrwswDGV.Rows(i).Cells(matchColumns(colIndex)).Value.ToString() <> zbj8L.Text And
                            GrwswDGV.Rows(i).Cells(matchColumns(colIndex)).Value.ToString() <> zbj9L.Text And GrwswDGV.Rows(i).Cells(matchColumns(colIndex)).Value.ToString() <> "" And GrwswDGV.Rows(i).Cells("感染性休克").Value.ToString() = "是") Then
                            total20 += 1
                        End If
                    End If
                Next
            Next

            ' VTEDGV's source is read as a DataTable and grouped by 唯一值, so each VTE total counts
            ' patients, not rows.
            Dim PageVTEData As DataTable = Me.VTEDGV.DataSource

            ' Field(Of String) returns Nothing for DBNull, which IsNullOrEmpty treats as empty.
            ' pg1Count counts rows with a Caprini or Padua score, because Not (A And B) holds when
            ' either is non-empty. yf0Count needs any prevention column plus a score, yf1 to yf3
            ' need one column each plus a score, yf4 to yf6 a pair, and yf7 all three. VTE3 to
            ' VTE6 count non-empty DVT and PE columns.
            Dim queryzt = From row In PageVTEData.AsEnumerable()
                          Group By patientID = row.Field(Of String)("唯一值") Into Group
                          Select patientID,
                              pg1Count = Group.Count(Function(r) Not (String.IsNullOrEmpty(r.Field(Of String)("Caprini评分")) And String.IsNullOrEmpty(r.Field(Of String)("Padua评分")))),
                              pg2aCount = If(Group.First().Field(Of String)("Caprini结果"), ""),
                              pg2bCount = If(Group.First().Field(Of String)("Padua结果"), ""),
                              pg4Count = Group.Count(Function(r) Not String.IsNullOrEmpty(r.Field(Of String)("出血风险"))),
                              pg4aCount = If(Group.First().Field(Of String)("出血风险"), ""),
                              yf0Count = Group.Count(Function(r) ((Not String.IsNullOrEmpty(r.Field(Of String)("基础预防")) OrElse Not String.IsNullOrEmpty(r.Field(Of String)("物理预防"))) OrElse Not String.IsNullOrEmpty(r.Field(Of String)("药物预防"))) And (Not String.IsNullOrEmpty(r.Field(Of String)("Caprini评分")) OrElse Not String.IsNullOrEmpty(r.Field(Of String)("Padua评分")))),
                              yf1Count = Group.Count(Function(r) Not String.IsNullOrEmpty(r.Field(Of String)("基础预防")) And (Not String.IsNullOrEmpty(r.Field(Of String)("Caprini评分")) OrElse Not String.IsNullOrEmpty(r.Field(Of String)("Padua评分")))),
                              yf2Count = Group.Count(Function(r) Not String.IsNullOrEmpty(r.Field(Of String)("物理预防")) And (Not String.IsNullOrEmpty(r.Field(Of String)("Caprini评分")) OrElse Not String.IsNullOrEmpty(r.Field(Of String)("Padua评分")))),
                              yf3Count = Group.Count(Function(r) Not String.IsNullOrEmpty(r.Field(Of String)("药物预防")) And (Not String.IsNullOrEmpty(r.Field(Of String)("Caprini评分")) OrElse Not String.IsNullOrEmpty(r.Field(Of String)("Padua评分")))),
                              yf4Count = Group.Count(Function(r) Not String.IsNullOrEmpty(r.Field(Of String)("基础预防")) And Not String.IsNullOrEmpty(r.Field(Of String)("物理预防")) And (Not String.IsNullOrEmpty(r.Field(Of String)("Caprini评分")) OrElse Not String.IsNullOrEmpty(r.Field(Of String)("Padua评分")))),
                              yf5Count = Group.Count(Function(r) Not String.IsNullOrEmpty(r.Field(Of String)("基础预防")) And Not String.IsNullOrEmpty(r.Field(Of String)("药物预防")) And (Not String.IsNullOrEmpty(r.Field(Of String)("Caprini评分")) OrElse Not String.IsNullOrEmpty(r.Field(Of String)("Padua评分")))),
                              yf6Count = Group.Count(Function(r) Not String.IsNullOrEmpty(r.Field(Of String)("物理预防")) And Not String.IsNullOrEmpty(r.Field(Of String)("药物预防")) And (Not String.IsNullOrEmpty(r.Field(Of String)("Caprini评分")) OrElse Not String.IsNullOrEmpty(r.Field(Of String)("Padua评分")))),
                              yf7Count = Group.Count(Function(r) Not String.IsNullOrEmpty(r.Field(Of String)("基础预防")) And Not String.IsNullOrEmpty(r.Field(Of String)("物理预防")) And Not String.IsNullOrEmpty(r.Field(Of String)("药物预防")) And (Not String.IsNullOrEmpty(r.Field(Of String)("Caprini评分")) OrElse Not String.IsNullOrEmpty(r.Field(Of String)("Padua评分")))),
                              VTE3Count = Group.Count(Function(r) Not String.IsNullOrEmpty(r.Field(Of String)("DVT新发"))),
                              VTE4Count = Group.Count(Function(r) Not String.IsNullOrEmpty(r.Field(Of String)("DVT带入"))),
                              VTE5Count = Group.Count(Function(r) Not String.IsNullOrEmpty(r.Field(Of String)("PE新发"))),
                              VTE6Count = Group.Count(Function(r) Not String.IsNullOrEmpty(r.Field(Of String)("PE带入")))

            ' queryzt is lazy, so every total here regroups the table. Each total counts patients
            ' whose per-patient count is non-zero: a patient with five rows, only one of which has
            ' a Padua score, adds 1 to pg1Total.
            Dim pg1Total = queryzt.Count(Function(x) x.pg1Count <> 0)
            ' pg2aCount and pg2bCount come only from each patient's first row, and later rows are
            ' ignored. A DBNull there becomes an empty string, which matches no result.
            Dim pg2aTotal = queryzt.Where(Function(x) x.pg2aCount.Contains("低危") OrElse x.pg2bCount.Contains("低危")).Count()
            ' A patient is counted when Caprini contains 中危 or 高危, or when Padua contains 高危. A
            ' patient whose Caprini says 低危 and whose Padua says 高危 is counted in both pg2aTotal
            ' and pg2bTotal.
            Dim pg2bTotal = queryzt.Where(Function(x) x.pg2aCount.Contains("中危") OrElse x.pg2aCount.Contains("高危") OrElse x.pg2bCount.Contains("高危")).Count()
            Dim pg4Total = queryzt.Count(Function(x) x.pg4Count <> 0)
            ' Bleeding risk also comes from the first row only, matched as a substring.
            Dim pg4aLowTotal = queryzt.Where(Function(x) x.pg4aCount.Contains("低风险")).Count()
            Dim pg4aHighTotal = queryzt.Where(Function(x) x.pg4aCount.Contains("高风险")).Count()
            Dim yf0Total = queryzt.Count(Function(x) x.yf0Count <> 0)
            Dim yf1Total = queryzt.Count(Function(x) x.yf1Count <> 0)
            Dim yf2Total = queryzt.Count(Function(x) x.yf2Count <> 0)
            Dim yf3Total = queryzt.Count(Function(x) x.yf3Count <> 0)
            Dim yf4Total = queryzt.Count(Function(x) x.yf4Count <> 0)
            Dim yf5Total = queryzt.Count(Function(x) x.yf5Count <> 0)
            Dim yf6Total = queryzt.Count(Function(x) x.yf6Count <> 0)
            Dim yf7Total = queryzt.Count(Function(x) x.yf7Count <> 0)
            Dim VTE3Total = queryzt.Count(Function(x) x.VTE3Count <> 0)
            Dim VTE4Total = queryzt.Count(Function(x) x.VTE4Count <> 0)
            Dim VTE5Total = queryzt.Count(Function(x) x.VTE5Count <> 0)
            Dim VTE6Total = queryzt.Count(Function(x) x.VTE6Count <> 0)

            ' When PgsjCB is unchecked, all 28 assessment and prevention boxes are blanked and
            ' only pg1 is refilled from pg1Total; pg0 is not in the list. The clearing loop must
            ' come first, or it would blank pg1 again.
            If PgsjCB.Checked = False Then
                Dim resetPGSJ As UITextBox() = New UITextBox() {
                pg1TBa, pg1TBb, pg2TBa, pg2TBb, pg3TBa, pg3TBb, pg4TBa, pg4TBb,
                pg5TBa, pg5TBb, pg6TBa, pg6TBb, yf0TBa, yf0TBb, yf1TBa, yf1TBb,
                yf2TBa, yf2TBb, yf3TBa, yf3TBb, yf4TBa, yf4TBb, yf5TBa, yf5TBb,
                yf6TBa, yf6TBb, yf7TBa, yf7TBb}

                For Each text As UITextBox In resetPGSJ
                    text.Text = ""
                Next
                UpdateQZ(pg1Total, pg1TBa, RsTB, pg1TBb)
            Else
                ' When checked, rows are filtered by the selected 评估时机 and reduced to distinct
                ' 唯一值. tatolcs is the patient count for that timing.
                Dim tempRow As DataTable = Me.VTEDGV.DataSource
                ' 查询数据并进行分组
                Dim dynamicPgState = From row In tempRow.AsEnumerable()
                                     Where row.Field(Of String)("评估时机") = pgsjCBB.Text
                                     Group By id = row.Field(Of String)("唯一值") Into Group
                                     Select id
                Dim tatolcs = dynamicPgState.Count()

                ' dynamicPgState holds each 唯一值 at most once, so each of these counts compares the
                ' ids with a fixed literal and is either 0 or 1.
                Dim pg1Count = (From d In dynamicPgState Where d = "lesg81Ocs").Count()
                Dim pg2Count = (From d In dynamicPgState Where d = "1jkBW5yc").Count()
                Dim pg3Count = (From d In dynamicPgState Where d = "W28zkgEc").Count()
                Dim pg4Count = (From d In dynamicPgState Where d = "glouttVc").Count()
                Dim pg5Count = (From d In dynamicPgState Where d = "RLRAbplc").Count()
                Dim pg6Count = (From d In dynamicPgState Where d = "cNaBGssc").Count()
                Dim yfnum0 = (From d In dynamicPgState Where d = "5uqDHCgc").Count()
                Dim yfnum1 = (From d In dynamicPgState Where d = "Ih24XRTc").Count()
                Dim yfnum2 = (From d In dynamicPgState Where d = "pOqUpJcc").Count()
                Dim yfnum3 = (From d In dynamicPgState Where d = "681Ynvcc").Count()
                Dim yfnum4 = (From d In dynamicPgState Where d = "66YtiZcc").Count()
                Dim yfnum5 = (From d In dynamicPgState Where d = "nihJLIcc").Count()
                Dim yfnum6 = (From d In dynamicPgState Where d = "tayox8cc").Count()
                Dim yfnum7 = (From d In dynamicPgState Where d = "nxgsHQcc").Count()

                ' The pg calls come before the yf calls, which take pg1TBa instead of RsTB as
                ' their third argument, so keep that order.
                UpdateQZ(tatolcs, pg0TBa, RsTB, pg0TBb)
                UpdateQZ(pg1Count, pg1TBa, RsTB, pg1TBb)
                UpdateQZ(pg2Count, pg2TBa, RsTB, pg2TBb)
                UpdateQZ(pg3Count, pg3TBa, RsTB, pg3TBb)
                UpdateQZ(pg4Count, pg4TBa, RsTB, pg4TBb)
                UpdateQZ(pg5Count, pg5TBa, RsTB, pg5TBb)
                UpdateQZ(pg6Count, pg6TBa, RsTB, pg6TBb)
                UpdateQZ(yfnum0, yf0TBa, pg1TBa, yf0TBb)
                UpdateQZ(yfnum1, yf1TBa, pg1TBa, yf1TBb)
                UpdateQZ(yfnum2, yf2TBa, pg1TBa, yf2TBb)
                UpdateQZ(yfnum3, yf3TBa, pg1TBa, yf3TBb)
                UpdateQZ(yfnum4, yf4TBa, pg1TBa, yf4TBb)
                UpdateQZ(yfnum5, yf5TBa, pg1TBa, yf5TBb)
                UpdateQZ(yfnum6, yf6TBa, pg1TBa, yf6TBb)
                UpdateQZ(yfnum7, yf7TBa, pg1TBa, yf7TBb)
            End If

            ' The four VTE totals are written regardless of PgsjCB, always over RsTB.
            UpdateQZ(VTE3Total, vte3TBa, RsTB, vte3TBb)
            UpdateQZ(VTE4Total, vte4TBa, RsTB, vte4TBb)
            UpdateQZ(VTE5Total, vte5TBa, RsTB, vte5TBb)
            UpdateQZ(VTE6Total, vte6TBa, RsTB, vte6TBb)

            ' Empty combo text means no selection. It clears the matching boxes below instead of
            ' counting rows whose column is empty.
            Dim sumText17 As String = fzjcCBB.Text
            Dim sumText18 As String = zlcsCBB.Text
            Dim sumText19 As String = xgsjCBB.Text

            ' The 辅助检查, 治疗措施 and 事件 counts all read the VTEDGV source.
            ' Each filters on the chosen combo text and counts distinct 唯一值. An empty selection
            ' clears both boxes.
            Dim tempRo1n As DataTable = VTEDGV.DataSource
            ' 查询数据并进行分组
            Dim dynamicAseptic = From row In tempRo1n.AsEnumerable()
                                 Where row.Field(Of String)("辅助检查") = sumText17
                                 Group By id = row.Field(Of String)("唯一值") Into Group
                                 Select id

            ' 统计  组
            If sumText17 <> "" Then
                Dim tatolcsAsepticCount = dynamicAseptic.Count()
                UpdateQZ(tatolcsAsepticCount, fzjcTBa, RsTB, fzjcTBb)
            Else
                fzjcTBa.Text = ""
                fzjcTBb.Text = ""
            End If

            ' 查询数据并进行分组
            Dim dynamicAD = From row In tempRo1n.AsEnumerable()
                            Where row.Field(Of String)("治疗措施") = sumText18
                            Group By id = row.Field(Of String)("唯一值") Into Group
                            Select id

            If sumText18 <> "" Then
                Dim tatolcsADCount = dynamicAD.Count()
                UpdateQZ(tatolcsADCount, zlcsTBa, RsTB, zlcsTBb)
            Else
                zlcsTBa.Text = ""
                zlcsTBb.Text = ""
            End If

            ' 查询数据并进行分组
            Dim dynamicET = From row In tempRo1n.AsEnumerable()
                            Where row.Field(Of String)("事件") = sumText19
                            Group By id = row.Field(Of String)("唯一值") Into Group
                            Select id

            If sumText19 <> "" Then
                Dim tatolcsETCount = dynamicET.Count()
                UpdateQZ(tatolcsETCount, xgsjTBa, RsTB, xgsjTBb)
            Else
                xgsjTBa.Text = ""
                xgsjTBb.Text = ""
            End If

            ManTB.Text = ManCount.ToString()
            WomenTB.Text = (jbxxDGV.Rows.GetRowCount(DataGridViewElementStates.Visible) - ManCount).ToString()
            If WckCount = 0 Then
                WckTB.Text = 0
            Else
                WckTB.Text = WckCount.ToString()
            End If
            If swfqCount = 0 Then
                SwfqTB.Text = 0
                SjswlTB.Text = 0
                BhbszsTB.Text = 0
            Else
                SwfqTB.Text = swfqCount.ToString()
                ' SwfqTB is written first because this rate reads it back as text. The texts
                ' become Double for division: 3 over an RsTB of 40 gives 7.5, formatted with 0.0#
                ' as 7.5, and 1 over 3 gives 33.33. BhbszsTB divides that rate by YjswlTB, so 7.5
                ' over 15 times 100 shows 50.0. YjswlTB must hold numeric text too.
                SjswlTB.Text = Format((SwfqTB.Text / RsTB.Text) * 100, "0.0#")
                BhbszsTB.Text = Format((SjswlTB.Text / YjswlTB.Text) * 100.0, "0.0#")
            End If

            If zy30Count = 0 Then
                Zy30TB.Text = 0
            Else
                Zy30TB.Text = zy30Count.ToString()
            End If

            ' UpdateQZpf receives each band's row count, its summed R, three boxes and RsTB. The
            ' 15-or-more figures overlap the last three bands.
            UpdateQZpf(ApacheNum, ApacheIISum, pf15aTB, pf15bTB, pf15cTB, RsTB)
            UpdateQZpf(ApacheII0to10Sum, ApacheII0to10sum2, pf010aTB, pf010bTB, pf010cTB, RsTB)
            UpdateQZpf(ApacheII10to15Sum, ApacheII10to15sum2, pf1015aTB, pf1015bTB, pf1015cTB, RsTB)
            UpdateQZpf(ApacheII15to20Sum, ApacheII15to20sum2, pf1520aTB, pf1520bTB, pf1520cTB, RsTB)
            UpdateQZpf(ApacheII20to25Sum, ApacheII20to25sum2, pf2025aTB, pf2025bTB, pf2025cTB, RsTB)
            UpdateQZpf(ApacheII25Sum, ApacheII25sum2, pf25aTB, pf25bTB, pf25cTB, RsTB)
            UpdateQZ(SOFANum, pfSOFAaTB, RsTB, pfSOFAbTB)
            UpdateQZ(NUTRICNum, pfNUTRICaTB, RsTB, pfNUTRICbTB)
            UpdateQZ(zt1, pfztaTB, RsTB, pfztbTB)
            UpdateQZ(zt, pfzjaTB, RsTB, pfzjbTB)
            ' IntSum is a Decimal shown as is, so fractional days stay visible.
            zcrsTB.Text = IntSum

            UpdateQZ(JxnssCount1, jxnssTB1a, RsTB, jxnssTB1b)
            ' Each follow-up figure passes the first box of its group as the third argument:
            ' GCS/FOUR uses jxnssTB1a and 48h EN uses enTB1a.
            UpdateQZ(JxnssCount2, jxnssTB2a, jxnssTB1a, jxnssTB2b) '急性脑损伤
            UpdateQZ(EnCount1, enTB1a, RsTB, enTB1b)
            UpdateQZ(EnCount2, enTB2a, enTB1a, enTB2b)

            ' grxxka is set before the bundle, sex and age figures because they take it as their
            ' base. With no shock rows every bundle box is zeroed, yet the UpdateQZ calls below
            ' still run with grxxka at 0. Otherwise 2 shock rows over an RsTB of 40 show 5.0.
            If GrxxkCount = 0 Then
                grxxka.Text = 0
                grxxkb.Text = 0
                B1a.Text = 0
                B1b.Text = 0
                B3a.Text = 0
                B3b.Text = 0
                B6a.Text = 0
                B6b.Text = 0
                B136a.Text = 0
                B136b.Text = 0
            Else
                grxxka.Text = GrxxkCount
                grxxkb.Text = Format((grxxka.Text / RsTB.Text) * 100, "0.0#")
            End If
            UpdateQZ(Bundle1Count, B1a, grxxka, B1b)
            UpdateQZ(Bundle3Count, B3a, grxxka, B3b)
            UpdateQZ(Bundle6Count, B6a, grxxka, B6b)
            UpdateQZ(Bundle136Count, B136a, grxxka, B136b)

            UpdateQZ(tmp1, B11a, grxxka, B11b)
            UpdateQZ(tmp2, B12a, grxxka, B12b)
            UpdateQZ(tmp3, B13a, grxxka, B13b)
            UpdateQZ(tmp4, B14a, grxxka, B14b)
            UpdateQZ(tmp5, B15a, grxxka, B15b)
            UpdateQZ(tmp6, B31a, grxxka, B31b)
            UpdateQZ(tmp7, B32a, grxxka, B32b)
            UpdateQZ(tmp8, B61a, grxxka, B61b)
            UpdateQZ(tmp9, B62a, grxxka, B62b)
            UpdateQZ(tmp10, B63a, grxxka, B63b)

            rqfb1a.Text = sumSZ
            rqfb2a.Text = sumNS
            ' Both texts become Double, so with grxxka at 0 the quotient is NaN rather than an
            ' exception. sumSZ and sumNS use the same 是 test as GrxxkCount, so that case happens
            ' only when they are 0, and the checks below reset the shares to 0. With 4 男 among 10
            ' shock cases the share is 40.0.
            rqfb1b.Text = Format(rqfb1a.Text / grxxka.Text * 100, "0.0#")
            rqfb2b.Text = Format(rqfb2a.Text / grxxka.Text * 100, "0.0#")
            If rqfb1a.Text = 0 Then
                rqfb1b.Text = 0
            End If
            If rqfb2a.Text = 0 Then
                rqfb2b.Text = 0
            End If
            UpdateQZ(sumCR, rqfb3a, grxxka, rqfb3b)
            UpdateQZ(sumText1, rqfb4a, grxxka, rqfb4b)
            UpdateQZ(sumText2, rqfb5a, grxxka, rqfb5b)
            UpdateQZ(sumText3, rqfb6a, grxxka, rqfb6b)
            UpdateQZ(sumText4, rqfb7a, grxxka, rqfb7b)
            UpdateQZ(sumText5, rqfb8a, grxxka, rqfb8b)
            UpdateQZ(sumText6, rqfb9a, grxxka, rqfb9b)
            UpdateQZ(sumText7, rqfb10a, grxxka, rqfb10b)

            ' shNum1 is taken over RsTB. The drug-count and test figures below pass KjywsyrsTBa,
            ' the count box of this call, as their third argument.
            UpdateQZ(shNum1, KjywsyrsTBa, RsTB, KjywsyrsTBb)
            UpdateQZ(shNum2, kjywTB1a, KjywsyrsTBa, kjywTB1b)
            UpdateQZ(shNum3, kjywTB2a, KjywsyrsTBa, kjywTB2b)
            UpdateQZ(shNum4, kjywTB3a, KjywsyrsTBa, kjywTB3b)

            UpdateQZ(shNum5, BysjrsTBa, KjywsyrsTBa, BysjrsTBb)
            UpdateQZ(shNum6, Bysj1TBa, KjywsyrsTBa, Bysj1TBb)
            UpdateQZ(shNum7, Bysj2TBa, KjywsyrsTBa, Bysj2TBb)
            UpdateQZ(shNum8, Bysj3TBa, KjywsyrsTBa, Bysj3TBb)
            UpdateQZ(shNum9, Bysj4TBa, KjywsyrsTBa, Bysj4TBb)
            UpdateQZ(shNum10, Bysj5TBa, KjywsyrsTBa, Bysj5TBb)
            UpdateQZ(zrtCount8, Bysj6TBa, KjywsyrsTBa, Bysj6TBb)

            ' With no airway rows, the downstream 拔管 and 非计划拔管 boxes are zeroed too. The 48h再插管
            ' boxes are not in this list and are left to their own UpdateQZ call.
            If RgqdCount = 0 Then
                RgqdrsTBa.Text = 0
                RgqdrsTBb.Text = 0
                QgcgbgrsTBa.Text = 0
                QgcgbgrsTBb.Text = 0
                FjhbgrsTBa.Text = 0
                FjhbgrsTBb.Text = 0
            Else
                RgqdrsTBa.Text = RgqdCount
                RgqdrsTBb.Text = Format((RgqdrsTBa.Text / RsTB.Text) * 100, "0.0#")
            End If

            UpdateQZ(QgbgCount, QgcgbgrsTBa, RgqdrsTBa, QgcgbgrsTBb)
            UpdateQZ(FjhbgCount, FjhbgrsTBa, QgcgbgrsTBa, FjhbgrsTBb)
            UpdateQZ(Zbg48Count, Zbg48rsTBa, QgcgbgrsTBa, Zbg48rsTBb)
            UpdateQZ(FjhzrCount, FjhzrrsTBa, RsTB, FjhzrrsTBb)
            If Cf48Count = 0 Then
                Cf48rsTBa.Text = 0
                Cf48rsTBb.Text = 0
            Else
                Cf48rsTBa.Text = Cf48Count.ToString()
                ' The base is RsTB minus the rows with no departure and minus the deaths;
                ' withdrawals are not subtracted. With RsTB 50, WckTB 5 and swNum 3 the base is
                ' 42, and 2 returns show 4.76.
                Cf48rsTBb.Text = Format((Cf48rsTBa.Text / (RsTB.Text - WckTB.Text - swNum)) * 100, "0.0#")
            End If
            UpdateQZ(VTECount, VTErsTBa, RsTB, VTErsTBb)
            UpdateQZ(DVTCount, DVTrsTBa, RsTB, DVTrsTBb)
            UpdateQZ(PECount, PErsTBa, RsTB, PErsTBb)

            ' gr1a, from the 是否感染 count, is the base for every infection-site and organism figure
            ' below. total20 is the remainder that matches none of the nine labels.
            UpdateQZ(zrtCount1, gr1a, RsTB, gr1b)
            UpdateQZ(zrtCount2, gr2a, RsTB, gr2b)
            UpdateQZ(zrtCount3, gr3a, RsTB, gr3b)
            UpdateQZ(total1, grbw1a, gr1a, grbw1b)
            UpdateQZ(total2, grbw2a, gr1a, grbw2b)
            UpdateQZ(total3, grbw3a, gr1a, grbw3b)
            UpdateQZ(total4, grbw4a, gr1a, grbw4b)
            UpdateQZ(total5, grbw5a, gr1a, grbw5b)
            UpdateQZ(total6, grbw6a, gr1a, grbw6b)
            UpdateQZ(total7, grbw7a, gr1a, grbw7b)
            UpdateQZ(total8, grbw8a, gr1a, grbw8b)
            UpdateQZ(total9, grbw9a, gr1a, grbw9b)

            UpdateQZ(total11, zbj1a, gr1a, zbj1b)
            UpdateQZ(total12, zbj2a, gr1a, zbj2b)
            UpdateQZ(total13, zbj3a, gr1a, zbj3b)
            UpdateQZ(total14, zbj4a, gr1a, zbj4b)
            UpdateQZ(total15, zbj5a, gr1a, zbj5b)
            UpdateQZ(total16, zbj6a, gr1a, zbj6b)
            UpdateQZ(total17, zbj7a, gr1a, zbj7b)
            UpdateQZ(total18, zbj8a, gr1a, zbj8b)
            UpdateQZ(total19, zbj9a, gr1a, zbj9b)
            UpdateQZ(total20, zbj10a, gr1a, zbj10b)

            ' Device-associated rates are per 1000 device days: 3 VAP cases over 250 ventilation
            ' days give 12.0. The day total is shown even when there are no cases.
            If zrtCount5 = 0 Then
                VAPa.Text = 0
                VAPb.Text = TEXT14
                VAPc.Text = 0
            Else
                VAPa.Text = zrtCount5
                VAPb.Text = TEXT14
                VAPc.Text = Format((VAPa.Text / TEXT14) * 1000, "0.0#")
            End If

            ' Same per-1000 rate, with the catheter days in TEXT15 as the base.
            If zrtCount6 = 0 Then
                CRBSIa.Text = 0
                CRBSIb.Text = TEXT15
                CRBSIc.Text = 0
            Else
                CRBSIa.Text = zrtCount6
                CRBSIb.Text = TEXT15
                CRBSIc.Text = Format((CRBSIa.Text / TEXT15) * 1000, "0.0#")
            End If

            ' Same per-1000 rate, with the urinary catheter days in TEXT16 as the base.
            If zrtCount7 = 0 Then
                CAUTIa.Text = 0
                CAUTIb.Text = TEXT16
                CAUTIc.Text = 0
            Else
                CAUTIa.Text = zrtCount7
                CAUTIb.Text = TEXT16
                CAUTIc.Text = Format((CAUTIa.Text / TEXT16) * 1000, "0.0#")
            End If

            UpdateQZ(ARDS1, ARDSTB0a, RsTB, ARDSTB0b)
            UpdateQZ(ARDS2, ARDSTB1a, RsTB, ARDSTB1b)
            UpdateQZ(ARDS3, ARDSTB2a, RsTB, ARDSTB2b)
        End Sub

    End Class
End Namespace
