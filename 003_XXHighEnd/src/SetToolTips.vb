''' <summary>
''' Holds only shared members: text constants and the single setup routine.
''' </summary>
Public NotInheritable Class SetToolTips
    ''' <summary>
    ''' This is Chr(13) alone, not CR plus LF. The longer constants chain it: Three is 2 + 1, Four
    ''' is 2 + 2, Six is 4 + 2 and Eight is 6 + 2 characters.
    ''' </summary>
    Public Const CarriageReturn As String = Chr(13)
    ''' <summary>
    ''' Chr with a constant argument is allowed in a Const expression, so this concatenation is
    ''' fixed at compile time and can seed the constants below. Any change here spreads down the
    ''' chain: Four holds this value twice, Six three times and Eight four times.
    ''' </summary>
    Public Const TwoCarriageReturns As String = Chr(13) & Chr(13)
    ''' <summary>
    ''' Of the constants built from TwoCarriageReturns, this is the only one that appends a lone
    ''' Chr(13), so it is the only one with an odd length. The others stay even as long as
    ''' TwoCarriageReturns keeps two characters.
    ''' </summary>
    Public Const ThreeCarriageReturns As String = TwoCarriageReturns & Chr(13)
    ''' <summary>
    ''' Four doubles TwoCarriageReturns instead of extending ThreeCarriageReturns, so it does not
    ''' depend on the extra character that Three appends.
    ''' </summary>
    Public Const FourCarriageReturns As String = TwoCarriageReturns & TwoCarriageReturns
    ''' <summary>
    ''' Six reuses Four, so editing FourCarriageReturns also shifts the length of Six and Eight.
    ''' </summary>
    Public Const SixCarriageReturns As String = FourCarriageReturns & TwoCarriageReturns
    ''' <summary>
    ''' Eight is the end of the chain. It depends on Six, Four and Two, and through them on the
    ''' single Chr(13) literal.
    ''' </summary>
    Public Const EightCarriageReturns As String = SixCarriageReturns & TwoCarriageReturns
    'columns |     10|     20|     30|     40|     50|     60|     70|     80|
    Public Const Spaces40 As String = "                                        "
    ''' <summary>
    ''' 3 × 40 = 120 spaces. The constant is built from Spaces40, so its width follows that literal.
    ''' </summary>
    Public Const Spaces120 As String = Spaces40 & Spaces40 & Spaces40
    ''' <summary>
    ''' Chr(34) gives a lone " character without doubling it inside a string literal.
    ''' </summary>
    Public Const DoubleQuote As String = Chr(34)
    ''' <summary>
    ''' Applies tooltip and control texts across the settings window in one pass. Calling it again
    ''' repeats every assignment. Order matters wherever a control copies another control's text,
    ''' and everything after the Option003 check depends on that check passing.
    ''' </summary>
    Public Shared Sub ApplySettings()
        Dim CombinedText As String
        ' Separator is declared here but assigned only near the end. On the early-return path it
        ' is never written or read.
        Dim Separator As String

        ' The client is fetched once and used by most calls. The blocks near the end call
        ' GetClient again on each line instead of using this variable.
        Dim CurrentXX As XXHighEnd = Sentinels.AppContext.ContextFactory.GetClient()
        ' These three calls configure MainToolTip itself and run before any text is attached to
        ' it.
        Sentinels.SingletonHolder0633.SetValue(CurrentXX.MainToolTip, Sentinels.Constants.GetInt(25216))
        ' Any nonzero constant turns this flag on; only zero turns it off. The next line follows
        ' the same rule.
        Sentinels.LoneSlot.SetFlag(CurrentXX.MainToolTip, Sentinels.Constants.GetInt(25220) <> 0)
        ' The three configuration keys, 25216, 25220 and 25224, step by four. The index keys used
        ' for Parts further down continue the same stride, from 25228 to 25248.
        Sentinels.SingletonHolder0173.SetFlag(CurrentXX.MainToolTip, Sentinels.Constants.GetInt(25224) <> 0)
        ' Every SetToolTip call here passes three arguments in the same order: the first argument
        ' (MainToolTip in most calls), the target control, then the text. The target is either a
        ' CurrentXX field or the control that an accessor's GetControl returns when given
        ' CurrentXX.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option001, Sentinels.StringTable.GetString(61983))
        ' This sets the control's text through IdleEmblem.SetText instead of attaching a tooltip,
        ' and takes no MainToolTip argument. Option039 and Option052 to Option060 follow the same
        ' path.
        Sentinels.IdleEmblem.SetText(CurrentXX.Option002, Sentinels.StringTable.GetString(62301))
        ' Like the lines above it, this assignment runs before the Option003 check, so it is
        ' applied even when the method returns early.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, Sentinels.StaticFlag.GetControl(CurrentXX), Sentinels.StringTable.GetString(62811))
        ' When Exists returns False for Option003, only the setup above this point has run. Every
        ' tooltip from here to the end is then skipped, so a text that must always be present has
        ' to be set before this check.
        If Not Sentinels.SingletonHolder3502.Exists(CurrentXX.Option003) Then
            ' Returning here also bypasses the Parts array. On this path GetInt(25228) and the
            ' five index constants are never read, so they cannot throw.
            Return
        End If
        ' This text comes from VersionDate instead of the string table.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option004, CurrentXX.VersionDate)
        ' DryTag, like StaticFlag before the check, is given CurrentXX, and its GetControl result
        ' is used directly as the target. The two accessors sit on opposite sides of the Exists
        ' check, so on the early-return path only StaticFlag's control gets a tooltip.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, Sentinels.DryTag.GetControl(CurrentXX), Sentinels.StringTable.GetString(63037))
        ' The text joins three parts: a table string, a value rendered by ToText, and a second
        ' table string. The middle value is looked up from the same control PaleSignal returns,
        ' which is also the control receiving the tooltip.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, Sentinels.PaleSignal.GetControl(CurrentXX), Sentinels.SingletonHolder4002.Join(Sentinels.StringTable.GetString(66769), Sentinels.SingletonHolder2403.ToText(Sentinels.NeutralCue.GetValue(CurrentXX, Sentinels.SingletonHolder3612.GetValue(Sentinels.PaleSignal.GetControl(CurrentXX)))), Sentinels.StringTable.GetString(66832)))
        ' Named checkboxes such as this one are mixed in with the numbered Option fields. For a
        ' line that reads its text straight from the table, position in the list does not change
        ' the result. Only the GetToolTip and GetText copies depend on order.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.ToolTipsCheckBox_B, Sentinels.StringTable.GetString(71812))
        ' Key 72714 also reaches Option006 through the copy below, so editing this key changes
        ' both controls.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option005, Sentinels.StringTable.GetString(72714))
        ' This copies the text just given to Option005 instead of reading the table again, so it
        ' must stay after that assignment. Placed above it, the copy would pick up whatever
        ' Option005 held before. Every GetToolTip copy in this method follows the same rule with
        ' its own source control.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option006, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option005))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option007, Sentinels.StringTable.GetString(73368))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option008, Sentinels.StringTable.GetString(73536))
        ' Option009 gets key 74484 here, with MainToolTip as the first argument. Near the end it
        ' is also given key 373467, with Option072 as the first argument.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option009, Sentinels.StringTable.GetString(74484))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option010, Sentinels.StringTable.GetString(75100))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option011, Sentinels.StringTable.GetString(75308))
        ' Option012 copies Option011 here under MainToolTip. Near the end it is also given key
        ' 365196, with Option096 as the first argument.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option012, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option011))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option013, Sentinels.StringTable.GetString(76464))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option014, Sentinels.StringTable.GetString(76660))
        ' Option015 takes key 76787 here. Further down it is also given key 366340, with Option096
        ' as the first argument.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option015, Sentinels.StringTable.GetString(76787))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option016, Sentinels.StringTable.GetString(77147))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option017, Sentinels.StringTable.GetString(77373))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option018, Sentinels.StringTable.GetString(77635))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option019, Sentinels.StringTable.GetString(77767))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option020, Sentinels.StringTable.GetString(77890))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option021, Sentinels.StringTable.GetString(78132))
        ' Option022 copies Option021's text. Neither control is assigned again later, so both end
        ' the method showing key 78132.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option022, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option021))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option023, Sentinels.StringTable.GetString(78366))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option024, Sentinels.StringTable.GetString(78694))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option025, Sentinels.StringTable.GetString(79390))
        ' Option026 and Option027 both take Option025's text.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option026, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option025))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option027, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option025))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option028, Sentinels.StringTable.GetString(80964))
        ' Option029 and Option030 both take Option028's text.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option029, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option028))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option030, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option028))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option031, Sentinels.StringTable.GetString(82952))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option032, Sentinels.StringTable.GetString(86032))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option033, Sentinels.StringTable.GetString(86852))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option033, Sentinels.StringTable.GetString(89532))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option034, Sentinels.StringTable.GetString(92170))
        ' The target comes from SingletonHolder2103.GetControl given CurrentXX rather than from a
        ' named field, in the same way as the DryTag and PaleSignal targets.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, Sentinels.SingletonHolder2103.GetControl(CurrentXX), Sentinels.StringTable.GetString(92958))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option035, Sentinels.StringTable.GetString(98044))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option036, Sentinels.StringTable.GetString(100900))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option037, Sentinels.StringTable.GetString(102458))
        ' Option038 mirrors Option037, so this line must keep its place below the Option037
        ' assignment.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option038, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option037))
        ' Option039 receives its text through IdleEmblem.SetText in the middle of the tooltip
        ' lines. It never touches MainToolTip, and no GetText call in this method reads Option039,
        ' so moving this line would not change any copied text.
        Sentinels.IdleEmblem.SetText(CurrentXX.Option039, Sentinels.StringTable.GetString(103478))
        ' SingletonHolder0393's control gets its tooltip through MainToolTip, the same way as the
        ' named fields around it.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, Sentinels.SingletonHolder0393.GetControl(CurrentXX), Sentinels.StringTable.GetString(104116))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option040, Sentinels.StringTable.GetString(105826))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option041, Sentinels.StringTable.GetString(106778))
        ' Option042 and Option043 both take Option041's text.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option042, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option041))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option043, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option041))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option044, Sentinels.StringTable.GetString(117872))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.WallPaperCheckBox_B, Sentinels.StringTable.GetString(119046))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option045, Sentinels.StringTable.GetString(119434))
        ' Option046 copies the Option045 text set on the line above, so key 119434 reaches both
        ' controls.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option046, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option045))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option047, Sentinels.StringTable.GetString(120182))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option048, Sentinels.StringTable.GetString(122656))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option049, Sentinels.StringTable.GetString(123438))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option050, Sentinels.StringTable.GetString(124108))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.DisableCrackDetectCheckbox_B, Sentinels.StringTable.GetString(124426))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option051, Sentinels.StringTable.GetString(125084))
        ' Option052 through Option055 each take their own table key through SetText. Option055's
        ' value is then read back for two copies below, so key 128828 ends up on three controls.
        Sentinels.IdleEmblem.SetText(CurrentXX.Option052, Sentinels.StringTable.GetString(127208))
        Sentinels.IdleEmblem.SetText(CurrentXX.Option053, Sentinels.StringTable.GetString(127640))
        Sentinels.IdleEmblem.SetText(CurrentXX.Option054, Sentinels.StringTable.GetString(128290))
        Sentinels.IdleEmblem.SetText(CurrentXX.Option055, Sentinels.StringTable.GetString(128828))
        ' This uses the NullBeacon/IdleEmblem pair rather than the tooltip calls, but the ordering
        ' rule is the same. Option056 and Option057 read Option055's text, so they must follow the
        ' line that sets Option055.
        Sentinels.IdleEmblem.SetText(CurrentXX.Option056, Sentinels.NullBeacon.GetText(CurrentXX.Option055))
        Sentinels.IdleEmblem.SetText(CurrentXX.Option057, Sentinels.NullBeacon.GetText(CurrentXX.Option055))
        ' Option058 is the second source in this SetText group. Key 128986 ends up on Option058,
        ' Option059 and Option060.
        Sentinels.IdleEmblem.SetText(CurrentXX.Option058, Sentinels.StringTable.GetString(128986))
        ' Option059 and Option060 read Option058's text, which is set on the line above.
        Sentinels.IdleEmblem.SetText(CurrentXX.Option059, Sentinels.NullBeacon.GetText(CurrentXX.Option058))
        Sentinels.IdleEmblem.SetText(CurrentXX.Option060, Sentinels.NullBeacon.GetText(CurrentXX.Option058))
        ' The SetText group ends here, and from Option061 on the text is attached through
        ' Holder133 with MainToolTip again.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option061, Sentinels.StringTable.GetString(129039))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.SimpleSearchCoverArtCheckBox_B, Sentinels.StringTable.GetString(129681))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.FastRenderingCheckBox_B, Sentinels.StringTable.GetString(130317))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.LogCheckbox_B, Sentinels.StringTable.GetString(130811))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option062, Sentinels.StringTable.GetString(132097))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option063, Sentinels.StringTable.GetString(133071))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option064, Sentinels.StringTable.GetString(133557))
        ' Option065 is the source for the three copies that follow, so key 133759 reaches four
        ' controls in total.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option065, Sentinels.StringTable.GetString(133759))
        ' Option066 to Option068 all take Option065's text.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option066, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option065))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option067, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option065))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option068, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option065))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option069, Sentinels.StringTable.GetString(138467))
        ' Option070 mirrors Option069, so key 138467 appears on two controls.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option070, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option069))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.MaxIsSFSCheckbox_B, Sentinels.StringTable.GetString(139085))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.AllowFormatChangeCheckBox_B, Sentinels.StringTable.GetString(139425))
        ' Key 140677 sets Option071 and, through the copy below, Option072 as well. Option072's
        ' own tooltip is therefore this key. The five texts later set with Option072 as the first
        ' argument come from their own keys.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option071, Sentinels.StringTable.GetString(140677))
        ' Option072 takes Option071's text here and is later passed as the first argument for a
        ' block of calls near the end.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option072, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option071))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option073, Sentinels.StringTable.GetString(142427))
        ' Option074 copies Option073, so key 142427 covers both controls.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option074, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option073))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.CopyToXXDriveCheckBox_B, Sentinels.StringTable.GetString(144181))
        ' BlankSlot and the four RegistryEntry accessors below each resolve a control from
        ' CurrentXX. Each of the five takes its own key, and no later line copies any of them.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, Sentinels.BlankSlot.GetControl(CurrentXX), Sentinels.StringTable.GetString(145527))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, Sentinels.RegistryEntry408.GetControl(CurrentXX), Sentinels.StringTable.GetString(145949))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, Sentinels.RegistryEntry348.GetControl(CurrentXX), Sentinels.StringTable.GetString(147681))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, Sentinels.RegistryEntry288.GetControl(CurrentXX), Sentinels.StringTable.GetString(148753))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, Sentinels.RegistryEntry228.GetControl(CurrentXX), Sentinels.StringTable.GetString(155541))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option075, Sentinels.StringTable.GetString(157817))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.StopServicesCheckbox_B, Sentinels.StringTable.GetString(159617))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.StopRemainingServicesCheckbox_B, Sentinels.StringTable.GetString(161441))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.KeepLanServicesCheckbox_B, Sentinels.StringTable.GetString(163483))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.RunningTimeCheckbox_B, Sentinels.StringTable.GetString(163995))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.RunningTimeInBarCheckbox_B, Sentinels.StringTable.GetString(165121))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option076, Sentinels.StringTable.GetString(165633))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option077, Sentinels.StringTable.GetString(167075))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option078, Sentinels.StringTable.GetString(167223))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.OSDTextCheckbox_B, Sentinels.StringTable.GetString(168319))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.StartImmediatelyCheckbox_B, Sentinels.StringTable.GetString(169699))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.WallPaperAtAttendedCheckBox_B, Sentinels.StringTable.GetString(170711))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.WallpaperBackCheckbox_B, Sentinels.StringTable.GetString(170881))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.WallpaperBackMirrorCheckbox_B, Sentinels.StringTable.GetString(171381))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option079, Sentinels.StringTable.GetString(171975))
        ' Option080 copies Option079, so both show key 171975.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option080, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option079))
        ' Option081 takes key 172405 here. Near the end it is also given key 373570, with
        ' Option072 as the first argument.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option081, Sentinels.StringTable.GetString(172405))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option082, Sentinels.StringTable.GetString(172585))
        ' The separator is read once and stored in both separator slots, so the two gaps in the
        ' joined text always hold the same string.
        Separator = Sentinels.StringTable.GetString(10259)
        ' VB array bounds are inclusive, so subtracting one gives exactly GetInt(25228) elements.
        ' With five elements, for example, the valid indices are 0 to 4. Each index constant below
        ' must fall in that range, or the assignment throws IndexOutOfRangeException and none of
        ' the later tooltips are set.
        Dim Parts As String() = New String(Sentinels.Constants.GetInt(25228) - 1) {}
        ' A slot that none of the five assignments reaches stays Nothing in the array handed to
        ' JoinArray.
        Parts(Sentinels.Constants.GetInt(25232)) = Sentinels.StringTable.GetString(173073)
        ' Each index comes from its own GetInt call, and nothing checks that the five are
        ' distinct. If two returned the same value, the later write would replace the earlier one.
        ' For example, if this index equalled the first one, Separator would overwrite the first
        ' table string.
        Parts(Sentinels.Constants.GetInt(25236)) = Separator
        ' The position of this second table string in the joined result depends only on the value
        ' its index constant returns, not on the order of these statements.
        Parts(Sentinels.Constants.GetInt(25240)) = Sentinels.StringTable.GetString(173094)
        Parts(Sentinels.Constants.GetInt(25244)) = Separator
        ' Worked example: if GetInt(25228) returned 5 and the five index keys returned 0 to 4 in
        ' order, Parts would hold text, separator, text, separator, text, with no Nothing slots.
        ' Other index values give other orders, and any index of 5 or more, or below 0, would
        ' throw.
        Parts(Sentinels.Constants.GetInt(25248)) = Sentinels.StringTable.GetString(173185)
        CombinedText = Sentinels.Holder061.JoinArray(Parts)
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option083, Sentinels.StringTable.GetString(173214))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option084, Sentinels.StringTable.GetString(173620))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option085, Sentinels.StringTable.GetString(174722))
        ' Option086 mirrors Option085, so key 174722 appears on both.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option086, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option085))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option087, Sentinels.StringTable.GetString(175056))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option088, Sentinels.StringTable.GetString(175534))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option089, Sentinels.StringTable.GetString(175976))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option090, Sentinels.StringTable.GetString(176136))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option091, Sentinels.StringTable.GetString(182056))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option092, Sentinels.StringTable.GetString(182366))
        ' Option093 mirrors Option092, so key 182366 appears on both.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option093, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option092))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option094, Sentinels.StringTable.GetString(183898))
        ' Key 186656 sets Option095 and, through the copy below, Option096. Option096 is the
        ' control later passed as the first argument for the Option096 block.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option095, Sentinels.StringTable.GetString(186656))
        ' Option096 takes Option095's text here and is later passed as the first argument for the
        ' largest block of calls near the end.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option096, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option095))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option097, Sentinels.StringTable.GetString(187538))
        ' From here through Option111, apart from UnevenOnlyCheckbox_B, each table-keyed control
        ' is followed at once by one control that copies it. The pairs are 098 to 099, 100 to 101,
        ' 102 to 103, 104 to 105, 106 to 107, 108 to 109 and 110 to 111.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option098, Sentinels.StringTable.GetString(188166))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option099, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option098))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option100, Sentinels.StringTable.GetString(194446))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option101, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option100))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.UnevenOnlyCheckbox_B, Sentinels.StringTable.GetString(196758))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option102, Sentinels.StringTable.GetString(197516))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option103, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option102))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option104, Sentinels.StringTable.GetString(199384))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option105, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option104))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option106, Sentinels.StringTable.GetString(202168))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option107, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option106))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option108, Sentinels.StringTable.GetString(202606))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option109, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option108))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option110, Sentinels.StringTable.GetString(202916))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option111, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option110))
        ' UnderPoweredCheckbox_B and the Option112 to Option120 run that follows each take a
        ' distinct key. None of them copies another control.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.UnderPoweredCheckbox_B, Sentinels.StringTable.GetString(204438))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option112, Sentinels.StringTable.GetString(206884))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option113, Sentinels.StringTable.GetString(207062))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option114, Sentinels.StringTable.GetString(207155))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option115, Sentinels.StringTable.GetString(207429))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option116, Sentinels.StringTable.GetString(207701))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option117, Sentinels.StringTable.GetString(208025))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option118, Sentinels.StringTable.GetString(208273))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option119, Sentinels.StringTable.GetString(208557))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option120, Sentinels.StringTable.GetString(209973))
        ' Option121 to Option124 all take Option120's text, so all four change with its key.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option121, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option120))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option122, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option120))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option123, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option120))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option124, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option120))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option125, Sentinels.StringTable.GetString(210775))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option126, Sentinels.StringTable.GetString(210941))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.IsSybedex384Checkbox_B, Sentinels.StringTable.GetString(214167))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option127, Sentinels.StringTable.GetString(214595))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option128, Sentinels.StringTable.GetString(214747))
        ' Option129 takes key 215641 here under MainToolTip. Near the end it is also given key
        ' 365022, with Option096 as the first argument.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option129, Sentinels.StringTable.GetString(215641))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option130, Sentinels.StringTable.GetString(216559))
        ' Key 217455 reaches the largest group of controls in the method: Option131 itself plus
        ' the 26 copies below.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option131, Sentinels.StringTable.GetString(217455))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option131, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option131))
        ' Option131 is the source for every control from Option132 through Option157, 26 in all.
        ' Changing the key used for Option131 changes all of them, and all of these lines must
        ' stay below the line that sets Option131.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option132, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option131))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option133, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option131))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option134, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option131))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option135, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option131))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option136, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option131))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option137, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option131))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option138, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option131))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option139, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option131))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option140, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option131))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option141, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option131))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option142, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option131))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option143, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option131))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option144, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option131))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option145, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option131))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option146, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option131))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option147, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option131))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option148, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option131))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option149, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option131))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option150, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option131))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option151, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option131))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option152, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option131))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option153, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option131))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option154, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option131))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option155, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option131))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option156, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option131))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option157, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option131))
        ' Table keys resume after the Option131 block, and from Option158 on each control reads
        ' its own entry.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option158, Sentinels.StringTable.GetString(217504))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option159, Sentinels.StringTable.GetString(217958))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option160, Sentinels.StringTable.GetString(218366))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option161, Sentinels.StringTable.GetString(219090))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.DoNotStartCheckbox_B, Sentinels.StringTable.GetString(219574))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option162, Sentinels.StringTable.GetString(220766))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option163, Sentinels.StringTable.GetString(223016))
        ' Option164 is the source for the three copies below, so key 224602 reaches four controls.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option164, Sentinels.StringTable.GetString(224602))
        ' Option165 to Option167 all take Option164's text.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option165, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option164))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option166, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option164))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option167, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option164))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option168, Sentinels.StringTable.GetString(228808))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.GarbageCollectCheckbox_B, Sentinels.StringTable.GetString(233012))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option169, Sentinels.StringTable.GetString(234336))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option170, Sentinels.StringTable.GetString(237100))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option171, Sentinels.StringTable.GetString(238094))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option172, Sentinels.StringTable.GetString(238770))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option173, Sentinels.StringTable.GetString(240916))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option174, Sentinels.StringTable.GetString(241390))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option175, Sentinels.StringTable.GetString(241670))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option176, Sentinels.StringTable.GetString(242090))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.DontShowCoverartCheckbox_B, Sentinels.StringTable.GetString(243806))
        ' Key 244998 reaches both MinimizeOSCheckbox_B and Option177.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.MinimizeOSCheckbox_B, Sentinels.StringTable.GetString(244998))
        ' Option177 shares the text set for MinimizeOSCheckbox_B on the line above, so this must
        ' stay below it.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option177, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.MinimizeOSCheckbox_B))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.StopWASAPIServicesCheckbox_B, Sentinels.StringTable.GetString(247944))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.MonitorOffCheckbox_B, Sentinels.StringTable.GetString(249650))
        ' Key 252582 reaches this control and the three Persist checkboxes below that copy it,
        ' four controls in all.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.StopServicesPersistCheckbox_B, Sentinels.StringTable.GetString(252582))
        ' StopRemainingServicesPersist, StopWASAPIServicesPersist and
        ' KeepWiFiDirectServicesPersist all copy StopServicesPersistCheckbox_B. The two
        ' assignments between them target other controls and leave the source unchanged.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.StopRemainingServicesPersistCheckbox_B, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.StopServicesPersistCheckbox_B))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.StopWASAPIServicesPersistCheckbox_B, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.StopServicesPersistCheckbox_B))
        ' Unlike the three Persist checkboxes that copy StopServicesPersistCheckbox_B, this one
        ' reads its own key, 254232.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.KeepLANServicesPersistCheckbox_B, Sentinels.StringTable.GetString(254232))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.KeepPanServicesCheckbox_B, Sentinels.StringTable.GetString(256054))
        ' This still copies StopServicesPersistCheckbox_B, not the KeepLAN or KeepPan text set
        ' just above.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.KeepWiFiDirectServicesPersistCheckbox_B, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.StopServicesPersistCheckbox_B))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option178, Sentinels.StringTable.GetString(256884))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option179, Sentinels.StringTable.GetString(258478))
        ' Option180 mirrors Option179, so both show key 258478.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option180, Sentinels.Holder086.GetToolTip(CurrentXX.MainToolTip, CurrentXX.Option179))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.AlwaysRebuildGalleryAnalysisCheckbox_B, Sentinels.StringTable.GetString(264008))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.PhaseAlignmentCheckbox_B, Sentinels.StringTable.GetString(268406))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option181, Sentinels.StringTable.GetString(273636))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option182, Sentinels.StringTable.GetString(279794))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option183, Sentinels.StringTable.GetString(279942))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.DevNameDiacritCheckBox_B, Sentinels.StringTable.GetString(282094))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option184, Sentinels.StringTable.GetString(283254))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option185, Sentinels.StringTable.GetString(284792))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option186, Sentinels.StringTable.GetString(291872))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option187, Sentinels.StringTable.GetString(293790))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option188, Sentinels.StringTable.GetString(295502))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option189, Sentinels.StringTable.GetString(296916))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.BoostAtStartupCheckbox_B, Sentinels.StringTable.GetString(298164))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option190, Sentinels.StringTable.GetString(299354))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option191, Sentinels.StringTable.GetString(303580))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option192, Sentinels.StringTable.GetString(312728))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option193, Sentinels.StringTable.GetString(314698))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option194, Sentinels.StringTable.GetString(316364))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option195, Sentinels.StringTable.GetString(319578))
        ' KeepWiFiDirectServicesCheckbox_B takes its own key here. The Persist variant above
        ' instead copies StopServicesPersistCheckbox_B.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.KeepWiFiDirectServicesCheckbox_B, Sentinels.StringTable.GetString(320582))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.StopAllServicesCheckbox_B, Sentinels.StringTable.GetString(320732))
        ' Seven targets in a row, from RegistryEntry168 to SingletonHolder3852, come from
        ' accessors given CurrentXX. Each takes its own rising key, and none of their texts is
        ' copied later.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, Sentinels.RegistryEntry168.GetControl(CurrentXX), Sentinels.StringTable.GetString(323550))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, Sentinels.SingletonHolder3082.GetControl(CurrentXX), Sentinels.StringTable.GetString(323671))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, Sentinels.SingletonHolder1532.GetControl(CurrentXX), Sentinels.StringTable.GetString(323798))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, Sentinels.ControlAccessorA.GetControl(CurrentXX), Sentinels.StringTable.GetString(323925))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, Sentinels.ControlAccessorB.GetControl(CurrentXX), Sentinels.StringTable.GetString(324065))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, Sentinels.ControlAccessorC.GetControl(CurrentXX), Sentinels.StringTable.GetString(324385))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, Sentinels.SingletonHolder3852.GetControl(CurrentXX), Sentinels.StringTable.GetString(324725))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option196, Sentinels.StringTable.GetString(326851))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option197, Sentinels.StringTable.GetString(329283))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option198, Sentinels.StringTable.GetString(330945))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option196, Sentinels.StringTable.GetString(331481))
        ' A second run of eleven accessor targets, from RegistryEntry107 through Sentinel237,
        ' follows the same pattern with its own rising keys.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, Sentinels.RegistryEntry107.GetControl(CurrentXX), Sentinels.StringTable.GetString(334105))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, Sentinels.RegistryEntry046.GetControl(CurrentXX), Sentinels.StringTable.GetString(334235))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, Sentinels.SingletonHolder309.GetControl(CurrentXX), Sentinels.StringTable.GetString(334373))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, Sentinels.SingletonHolder248.GetControl(CurrentXX), Sentinels.StringTable.GetString(334507))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, Sentinels.SingletonHolder187.GetControl(CurrentXX), Sentinels.StringTable.GetString(336061))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, Sentinels.SingletonHolder126.GetControl(CurrentXX), Sentinels.StringTable.GetString(338313))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, Sentinels.SingletonHolder065.GetControl(CurrentXX), Sentinels.StringTable.GetString(338443))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, Sentinels.SingletonHolder004.GetControl(CurrentXX), Sentinels.StringTable.GetString(340417))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, Sentinels.Sentinel409.GetControl(CurrentXX), Sentinels.StringTable.GetString(341035))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, Sentinels.Sentinel297.GetControl(CurrentXX), Sentinels.StringTable.GetString(341305))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, Sentinels.Sentinel237.GetControl(CurrentXX), Sentinels.StringTable.GetString(341543))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.UseTouchFacilitiesCheckbox_B, Sentinels.StringTable.GetString(344407))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.UseStandardWinOSKCheckBox_B, Sentinels.StringTable.GetString(347915))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option199, Sentinels.StringTable.GetString(351303))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option200, Sentinels.StringTable.GetString(352097))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option163, Sentinels.StringTable.GetString(355777))
        ' Sentinel177 is the last accessor target that uses MainToolTip as the first argument. The
        ' one accessor target after it, SingletonHolder390, is paired with Option234.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, Sentinels.Sentinel177.GetControl(CurrentXX), Sentinels.StringTable.GetString(358409))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option201, Sentinels.StringTable.GetString(359355))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option202, Sentinels.StringTable.GetString(360679))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option203, Sentinels.StringTable.GetString(362679))
        ' Option204 and Option205 use the same key, so both show one text.
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option204, Sentinels.StringTable.GetString(364811))
        Sentinels.Holder133.SetToolTip(CurrentXX.MainToolTip, CurrentXX.Option205, Sentinels.StringTable.GetString(364811))
        ' From here on, the first argument is Option096 instead of MainToolTip; later blocks use
        ' Option072 and then Option234. Each copy in these blocks reads through the same first
        ' argument it was written with.
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option096, Sentinels.AppContext.ContextFactory.GetClient().Option206, Sentinels.StringTable.GetString(364852))
        ' Option129 already received key 215641 under MainToolTip. Here it is given key 365022,
        ' with Option096 as the first argument.
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option096, Sentinels.AppContext.ContextFactory.GetClient().Option129, Sentinels.StringTable.GetString(365022))
        ' Option012 earlier copied Option011's text under MainToolTip. Here it is given key
        ' 365196, with Option096 as the first argument.
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option096, Sentinels.AppContext.ContextFactory.GetClient().Option012, Sentinels.StringTable.GetString(365196))
        ' Option207 takes key 365382 here with Option096. The final call in the method gives it
        ' key 389819, with Option234 as the first argument.
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option096, Sentinels.AppContext.ContextFactory.GetClient().Option207, Sentinels.StringTable.GetString(365382))
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option096, Sentinels.AppContext.ContextFactory.GetClient().Option208, Sentinels.StringTable.GetString(365516))
        ' Option209 takes key 365654 here with Option096. It is given key 385203 later, with
        ' Option234.
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option096, Sentinels.AppContext.ContextFactory.GetClient().Option209, Sentinels.StringTable.GetString(365654))
        ' Option210 takes key 365790 here with Option096. It is given key 383671 later, with
        ' Option234.
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option096, Sentinels.AppContext.ContextFactory.GetClient().Option210, Sentinels.StringTable.GetString(365790))
        ' Option211 takes key 366086 with Option096. It is given key 386197 later, with Option234.
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option096, Sentinels.AppContext.ContextFactory.GetClient().Option211, Sentinels.StringTable.GetString(366086))
        ' Option015 earlier took key 76787 under MainToolTip. Here it is given key 366340, with
        ' Option096.
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option096, Sentinels.AppContext.ContextFactory.GetClient().Option015, Sentinels.StringTable.GetString(366340))
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option096, Sentinels.AppContext.ContextFactory.GetClient().Option212, Sentinels.StringTable.GetString(366658))
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option096, Sentinels.AppContext.ContextFactory.GetClient().Option211, Sentinels.StringTable.GetString(366086))
        ' Option213 takes key 367064 here with Option096. It is given key 386657 later, with
        ' Option234.
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option096, Sentinels.AppContext.ContextFactory.GetClient().Option213, Sentinels.StringTable.GetString(367064))
        ' Option214 takes key 367181 here with Option096. It is given key 374564 later, with
        ' Option234.
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option096, Sentinels.AppContext.ContextFactory.GetClient().Option214, Sentinels.StringTable.GetString(367181))
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option096, Sentinels.AppContext.ContextFactory.GetClient().Option215, Sentinels.StringTable.GetString(367300))
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option096, Sentinels.AppContext.ContextFactory.GetClient().Option216, Sentinels.StringTable.GetString(367417))
        ' Option217 takes key 367536 here with Option096. It is given key 383624 later, with
        ' Option234.
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option096, Sentinels.AppContext.ContextFactory.GetClient().Option217, Sentinels.StringTable.GetString(367536))
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option096, Sentinels.AppContext.ContextFactory.GetClient().Option218, Sentinels.StringTable.GetString(367653))
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option096, Sentinels.AppContext.ContextFactory.GetClient().Option219, Sentinels.StringTable.GetString(367997))
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option096, Sentinels.AppContext.ContextFactory.GetClient().Option220, Sentinels.StringTable.GetString(368243))
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option096, Sentinels.AppContext.ContextFactory.GetClient().Option221, Sentinels.StringTable.GetString(368613))
        ' These copies read Option221's text through Option096, the same first argument used for
        ' the Option221 assignment just above, so they must stay after it. The later Option221
        ' assignment that passes Option234 comes after these copies and cannot change what they
        ' received.
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option096, Sentinels.AppContext.ContextFactory.GetClient().Option222, Sentinels.Holder086.GetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option096, Sentinels.AppContext.ContextFactory.GetClient().Option221))
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option096, Sentinels.AppContext.ContextFactory.GetClient().Option223, Sentinels.Holder086.GetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option096, Sentinels.AppContext.ContextFactory.GetClient().Option221))
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option096, Sentinels.AppContext.ContextFactory.GetClient().Option224, Sentinels.Holder086.GetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option096, Sentinels.AppContext.ContextFactory.GetClient().Option221))
        ' Option225 and Option226 use the same key, so both show one text.
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option096, Sentinels.AppContext.ContextFactory.GetClient().Option225, Sentinels.StringTable.GetString(369631))
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option096, Sentinels.AppContext.ContextFactory.GetClient().Option226, Sentinels.StringTable.GetString(369631))
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option096, Sentinels.AppContext.ContextFactory.GetClient().Option227, Sentinels.StringTable.GetString(369897))
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option096, Sentinels.AppContext.ContextFactory.GetClient().Option228, Sentinels.StringTable.GetString(370655))
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option096, Sentinels.AppContext.ContextFactory.GetClient().Option229, Sentinels.StringTable.GetString(371413))
        ' The three keys used for Option227 to Option229 are reused here in the same order, so
        ' Option230 to Option232 show the same three texts pair by pair.
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option096, Sentinels.AppContext.ContextFactory.GetClient().Option230, Sentinels.StringTable.GetString(369897))
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option096, Sentinels.AppContext.ContextFactory.GetClient().Option231, Sentinels.StringTable.GetString(370655))
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option096, Sentinels.AppContext.ContextFactory.GetClient().Option232, Sentinels.StringTable.GetString(371413))
        ' These five calls pass Option072 as the first argument. Option233, Option234, Option235,
        ' Option009 and Option081 each get their text through it.
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option072, Sentinels.AppContext.ContextFactory.GetClient().Option233, Sentinels.StringTable.GetString(372171))
        ' Option234, the target here, is the control passed as the first argument in the final
        ' block. Moving those calls above this line would use Option234 before it has received its
        ' own text.
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option072, Sentinels.AppContext.ContextFactory.GetClient().Option234, Sentinels.StringTable.GetString(372423))
        ' Option235 takes key 373279 here with Option072. It is given key 389307 later, with
        ' Option234.
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option072, Sentinels.AppContext.ContextFactory.GetClient().Option235, Sentinels.StringTable.GetString(373279))
        ' Option009 earlier took key 74484 under MainToolTip. Here it is given key 373467, with
        ' Option072.
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option072, Sentinels.AppContext.ContextFactory.GetClient().Option009, Sentinels.StringTable.GetString(373467))
        ' Option081 earlier took key 172405 under MainToolTip. Here it is given key 373570, with
        ' Option072.
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option072, Sentinels.AppContext.ContextFactory.GetClient().Option081, Sentinels.StringTable.GetString(373570))
        ' Option234 received its own text through Option072 just above and is now passed as the
        ' first argument. Several controls below already received a different key through
        ' Option096 or Option072 earlier in this method.
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option234, Sentinels.AppContext.ContextFactory.GetClient().Option236, Sentinels.StringTable.GetString(373912))
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option234, Sentinels.AppContext.ContextFactory.GetClient().Option214, Sentinels.StringTable.GetString(374564))
        ' SingletonHolder390 is the only accessor target in the Option234 block. Like every other
        ' argument here, it is resolved through a fresh GetClient call.
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option234, Sentinels.SingletonHolder390.GetControl(Sentinels.AppContext.ContextFactory.GetClient()), Sentinels.StringTable.GetString(376264))
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option234, Sentinels.AppContext.ContextFactory.GetClient().Option221, Sentinels.StringTable.GetString(379098))
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option234, Sentinels.AppContext.ContextFactory.GetClient().Option217, Sentinels.StringTable.GetString(383624))
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option234, Sentinels.AppContext.ContextFactory.GetClient().Option210, Sentinels.StringTable.GetString(383671))
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option234, Sentinels.AppContext.ContextFactory.GetClient().Option209, Sentinels.StringTable.GetString(385203))
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option234, Sentinels.AppContext.ContextFactory.GetClient().Option211, Sentinels.StringTable.GetString(386197))
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option234, Sentinels.AppContext.ContextFactory.GetClient().Option213, Sentinels.StringTable.GetString(386657))
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option234, Sentinels.AppContext.ContextFactory.GetClient().Option235, Sentinels.StringTable.GetString(389307))
        ' This is the last tooltip assignment in the method. No GetToolTip copy reads any text set
        ' in the Option234 block, so the order of the calls within that block does not affect the
        ' result.
        Sentinels.Holder133.SetToolTip(Sentinels.AppContext.ContextFactory.GetClient().Option234, Sentinels.AppContext.ContextFactory.GetClient().Option207, Sentinels.StringTable.GetString(389819))
        CurrentXX = Nothing
    End Sub
End Class
