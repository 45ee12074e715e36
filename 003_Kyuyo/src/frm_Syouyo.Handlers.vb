Option Strict On
Imports Library.DataBase
Imports Library.Common
Imports System.Data.SqlClient
Imports Library.IttizyoOutPut

Partial Public Class frm_Syouyo
    Inherits Form

#Region " メソッド "

    ''' -------------------------------------------------------------------------------
    ''' <summary>
    '''     KeyDownイベントハンドラ追加処理</summary>
    ''' -------------------------------------------------------------------------------
    Private Sub AddKeyDownEventHandler()

        ' Call this only once per form instance. AddHandler attaches again on every call, so a
        ' second call would make each handler below run twice per key press. Each control here
        ' gets exactly one KeyDown handler, so the order of these lines does not matter.
        AddHandler txt_Date.KeyDown, AddressOf eveTitleKeyDown
        ' Year and month share one handler, so it can tell the two boxes apart only through
        ' sender.
        AddHandler txt_Year.KeyDown, AddressOf eveYearMonthKeyDown
        ' Only txt_Date gets eveTitleKeyDown, while year and month share one handler. A change
        ' meant for just one of year or month has to branch on sender inside eveYearMonthKeyDown,
        ' because binding a different handler here would split the pair.
        AddHandler txt_Month.KeyDown, AddressOf eveYearMonthKeyDown

        ' The names, the souSikyu, souKoujyo and Sasihiki boxes (one of each per employee, 01 to
        ' 07) and every grid cell below share eveMasterKeyDown. That handler gets each of these
        ' boxes as sender and cannot assume which one raised the key.
        AddHandler txt_Name01.KeyDown, AddressOf eveMasterKeyDown
        ' The name boxes run 01 to 07, the same range as the employee number that ends each grid
        ' cell name. The two-digit suffix is therefore the only link between a name box and its
        ' grid column.
        AddHandler txt_Name02.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Name03.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Name04.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Name05.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Name06.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Name07.KeyDown, AddressOf eveMasterKeyDown
        ' The souSikyu boxes use the same KeyDown handler as the grid cells. Whatever
        ' eveMasterKeyDown does to its sender's text or focus also happens when a key is pressed
        ' in one of these boxes.
        AddHandler txt_souSikyu01.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_souSikyu02.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_souSikyu03.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_souSikyu04.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_souSikyu05.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_souSikyu06.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_souSikyu07.KeyDown, AddressOf eveMasterKeyDown
        ' The souKoujyo boxes get KeyDown handling only. Editing one by hand is never followed by
        ' eveSikyuLostFocus or eveKoujyoLostFocus, because those handlers are bound only to grid
        ' cells.
        AddHandler txt_souKoujyo01.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_souKoujyo02.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_souKoujyo03.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_souKoujyo04.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_souKoujyo05.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_souKoujyo06.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_souKoujyo07.KeyDown, AddressOf eveMasterKeyDown
        ' The Sasihiki boxes complete the 28 non-grid boxes routed to eveMasterKeyDown: seven each
        ' of names, souSikyu, souKoujyo and Sasihiki.
        AddHandler txt_Sasihiki01.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Sasihiki02.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Sasihiki03.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Sasihiki04.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Sasihiki05.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Sasihiki06.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Sasihiki07.KeyDown, AddressOf eveMasterKeyDown

        ' Payment cells are named txt_Sikyu<item>_<employee>. The first number runs 01 to 06 for
        ' the six payment items, and the second runs 01 to 07 for the seven employees. Each block
        ' below covers one employee column, giving 6 × 7 = 42 cells. A cell added to the grid
        ' needs a line here and one in AddLostFocusEventHandler, or it gets no key handling or no
        ' leave handling.
        AddHandler txt_Sikyu01_01.KeyDown, AddressOf eveMasterKeyDown
        ' Employee column 01 continues here with payment items 02 to 06; item 01 is on the line
        ' above. Within a block only the first number changes.
        AddHandler txt_Sikyu02_01.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Sikyu03_01.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Sikyu04_01.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Sikyu05_01.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Sikyu06_01.KeyDown, AddressOf eveMasterKeyDown

        ' The employee 02 block has the same six lines as every payment block. A seventh payment
        ' item would need one line in each of the seven blocks (seven lines), plus seven matching
        ' lines in AddLostFocusEventHandler.
        AddHandler txt_Sikyu01_02.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Sikyu02_02.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Sikyu03_02.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Sikyu04_02.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Sikyu05_02.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Sikyu06_02.KeyDown, AddressOf eveMasterKeyDown

        ' Employee 03. After this block, 18 of the 42 payment cells are bound (three columns × six
        ' items).
        AddHandler txt_Sikyu01_03.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Sikyu02_03.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Sikyu03_03.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Sikyu04_03.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Sikyu05_03.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Sikyu06_03.KeyDown, AddressOf eveMasterKeyDown

        ' Employee 04; the running count reaches 24 at the end of this block.
        AddHandler txt_Sikyu01_04.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Sikyu02_04.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Sikyu03_04.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Sikyu04_04.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Sikyu05_04.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Sikyu06_04.KeyDown, AddressOf eveMasterKeyDown

        ' Employee 05, bringing the payment count to 30.
        AddHandler txt_Sikyu01_05.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Sikyu02_05.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Sikyu03_05.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Sikyu04_05.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Sikyu05_05.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Sikyu06_05.KeyDown, AddressOf eveMasterKeyDown

        ' Employee 06, bringing the payment count to 36.
        AddHandler txt_Sikyu01_06.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Sikyu02_06.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Sikyu03_06.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Sikyu04_06.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Sikyu05_06.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Sikyu06_06.KeyDown, AddressOf eveMasterKeyDown

        ' Employee 07 is the last payment column. Its six lines bring the total to 42, matching
        ' the 42 payment Validated lines in AddLostFocusEventHandler.
        AddHandler txt_Sikyu01_07.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Sikyu02_07.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Sikyu03_07.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Sikyu04_07.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Sikyu05_07.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Sikyu06_07.KeyDown, AddressOf eveMasterKeyDown


        ' Deduction cells use the same <item>_<employee> pattern with seven items, so both numbers
        ' run 01 to 07. That gives 7 × 7 = 49 cells, against 42 for payments.
        AddHandler txt_Koujyo01_01.KeyDown, AddressOf eveMasterKeyDown
        ' Employee 01 continues with deduction items 02 to 07 after item 01 on the line above.
        ' Each deduction block is seven lines long, one more than a payment block.
        AddHandler txt_Koujyo02_01.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Koujyo03_01.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Koujyo04_01.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Koujyo05_01.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Koujyo06_01.KeyDown, AddressOf eveMasterKeyDown
        ' Item 07 appears only among the deduction cells; this method binds no txt_Sikyu07 cell.
        ' Code that walks payment and deduction items with one shared index has to stop payments
        ' at 06.
        AddHandler txt_Koujyo07_01.KeyDown, AddressOf eveMasterKeyDown

        ' Employee 02 deductions; the deduction count is 14 after this block.
        AddHandler txt_Koujyo01_02.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Koujyo02_02.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Koujyo03_02.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Koujyo04_02.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Koujyo05_02.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Koujyo06_02.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Koujyo07_02.KeyDown, AddressOf eveMasterKeyDown

        ' Employee 03, bringing the deduction count to 21.
        AddHandler txt_Koujyo01_03.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Koujyo02_03.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Koujyo03_03.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Koujyo04_03.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Koujyo05_03.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Koujyo06_03.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Koujyo07_03.KeyDown, AddressOf eveMasterKeyDown


        ' Employee 04, bringing the deduction count to 28. The extra blank line above is layout
        ' only and has no effect on binding.
        AddHandler txt_Koujyo01_04.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Koujyo02_04.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Koujyo03_04.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Koujyo04_04.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Koujyo05_04.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Koujyo06_04.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Koujyo07_04.KeyDown, AddressOf eveMasterKeyDown

        ' Employee 05, bringing the deduction count to 35.
        AddHandler txt_Koujyo01_05.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Koujyo02_05.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Koujyo03_05.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Koujyo04_05.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Koujyo05_05.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Koujyo06_05.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Koujyo07_05.KeyDown, AddressOf eveMasterKeyDown

        ' Employee 06, bringing the deduction count to 42.
        AddHandler txt_Koujyo01_06.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Koujyo02_06.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Koujyo03_06.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Koujyo04_06.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Koujyo05_06.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Koujyo06_06.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Koujyo07_06.KeyDown, AddressOf eveMasterKeyDown

        ' Employee 07, the last deduction column; its seven lines bring the count to 49.
        AddHandler txt_Koujyo01_07.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Koujyo02_07.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Koujyo03_07.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Koujyo04_07.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Koujyo05_07.KeyDown, AddressOf eveMasterKeyDown
        AddHandler txt_Koujyo06_07.KeyDown, AddressOf eveMasterKeyDown
        ' This is the last binding. The method attaches 122 KeyDown handlers in all: 1 for the
        ' date, 2 for year and month, 28 for the other single boxes, 42 payment cells and 49
        ' deduction cells.
        AddHandler txt_Koujyo07_07.KeyDown, AddressOf eveMasterKeyDown

    End Sub

    ''' -------------------------------------------------------------------------------
    ''' <summary>
    '''     LostFocusイベントハンドラ追加処理</summary>
    ''' -------------------------------------------------------------------------------
    Private Sub AddLostFocusEventHandler()

        ' Validated is hooked here, not LostFocus. WinForms raises it only after the control's
        ' Validating has passed, so a cancelled Validating leaves these handlers silent and focus
        ' stays on the field. It is also skipped when focus moves to a control whose
        ' CausesValidation is False. Anything these handlers update is then not refreshed before
        ' that control acts.
        AddHandler txt_Date.Validated, AddressOf eveTxtLostFocus
        ' There is one combo per employee column, 01 to 07, all sharing eveCmBLostFocus. The combo
        ' that was left arrives as sender.
        AddHandler cmb_empKind01.Validated, AddressOf eveCmBLostFocus
        ' Combos 02 to 07 follow 01. Validated is the only handler this file gives them;
        ' AddKeyDownEventHandler binds none of them, so keys pressed in a combo get only the
        ' control's own default handling.
        AddHandler cmb_empKind02.Validated, AddressOf eveCmBLostFocus
        AddHandler cmb_empKind03.Validated, AddressOf eveCmBLostFocus
        AddHandler cmb_empKind04.Validated, AddressOf eveCmBLostFocus
        AddHandler cmb_empKind05.Validated, AddressOf eveCmBLostFocus
        AddHandler cmb_empKind06.Validated, AddressOf eveCmBLostFocus
        AddHandler cmb_empKind07.Validated, AddressOf eveCmBLostFocus

        ' Payment cells and deduction cells have separate Validated handlers, so a cell moved
        ' between the two groups must also move to the other handler. Every grid cell listed for
        ' KeyDown appears again here. Besides these cells, only txt_Date and the combos react on
        ' leaving; the year, month, name, souSikyu, souKoujyo and Sasihiki boxes get no Validated
        ' handler in this method.
        AddHandler txt_Sikyu01_01.Validated, AddressOf eveSikyuLostFocus
        ' Employee 01, items 02 to 06. This list has no blank lines between employees but keeps
        ' the KeyDown order: six items per employee, employee 01 first.
        AddHandler txt_Sikyu02_01.Validated, AddressOf eveSikyuLostFocus
        AddHandler txt_Sikyu03_01.Validated, AddressOf eveSikyuLostFocus
        AddHandler txt_Sikyu04_01.Validated, AddressOf eveSikyuLostFocus
        AddHandler txt_Sikyu05_01.Validated, AddressOf eveSikyuLostFocus
        AddHandler txt_Sikyu06_01.Validated, AddressOf eveSikyuLostFocus
        ' Employee 02 starts here; every sixth line begins a new employee column.
        AddHandler txt_Sikyu01_02.Validated, AddressOf eveSikyuLostFocus
        AddHandler txt_Sikyu02_02.Validated, AddressOf eveSikyuLostFocus
        AddHandler txt_Sikyu03_02.Validated, AddressOf eveSikyuLostFocus
        AddHandler txt_Sikyu04_02.Validated, AddressOf eveSikyuLostFocus
        AddHandler txt_Sikyu05_02.Validated, AddressOf eveSikyuLostFocus
        AddHandler txt_Sikyu06_02.Validated, AddressOf eveSikyuLostFocus
        ' Employee 03. Validated passes plain EventArgs, so eveSikyuLostFocus learns which item
        ' and employee was left only from the cell it receives as sender.
        AddHandler txt_Sikyu01_03.Validated, AddressOf eveSikyuLostFocus
        AddHandler txt_Sikyu02_03.Validated, AddressOf eveSikyuLostFocus
        AddHandler txt_Sikyu03_03.Validated, AddressOf eveSikyuLostFocus
        AddHandler txt_Sikyu04_03.Validated, AddressOf eveSikyuLostFocus
        AddHandler txt_Sikyu05_03.Validated, AddressOf eveSikyuLostFocus
        AddHandler txt_Sikyu06_03.Validated, AddressOf eveSikyuLostFocus
        ' Employee 04 payment cells.
        AddHandler txt_Sikyu01_04.Validated, AddressOf eveSikyuLostFocus
        AddHandler txt_Sikyu02_04.Validated, AddressOf eveSikyuLostFocus
        AddHandler txt_Sikyu03_04.Validated, AddressOf eveSikyuLostFocus
        AddHandler txt_Sikyu04_04.Validated, AddressOf eveSikyuLostFocus
        AddHandler txt_Sikyu05_04.Validated, AddressOf eveSikyuLostFocus
        AddHandler txt_Sikyu06_04.Validated, AddressOf eveSikyuLostFocus
        ' Employee 05 payment cells.
        AddHandler txt_Sikyu01_05.Validated, AddressOf eveSikyuLostFocus
        AddHandler txt_Sikyu02_05.Validated, AddressOf eveSikyuLostFocus
        AddHandler txt_Sikyu03_05.Validated, AddressOf eveSikyuLostFocus
        AddHandler txt_Sikyu04_05.Validated, AddressOf eveSikyuLostFocus
        AddHandler txt_Sikyu05_05.Validated, AddressOf eveSikyuLostFocus
        AddHandler txt_Sikyu06_05.Validated, AddressOf eveSikyuLostFocus
        ' Employee 06 payment cells.
        AddHandler txt_Sikyu01_06.Validated, AddressOf eveSikyuLostFocus
        AddHandler txt_Sikyu02_06.Validated, AddressOf eveSikyuLostFocus
        AddHandler txt_Sikyu03_06.Validated, AddressOf eveSikyuLostFocus
        AddHandler txt_Sikyu04_06.Validated, AddressOf eveSikyuLostFocus
        AddHandler txt_Sikyu05_06.Validated, AddressOf eveSikyuLostFocus
        AddHandler txt_Sikyu06_06.Validated, AddressOf eveSikyuLostFocus
        ' Employee 07, the last payment column in this list.
        AddHandler txt_Sikyu01_07.Validated, AddressOf eveSikyuLostFocus
        AddHandler txt_Sikyu02_07.Validated, AddressOf eveSikyuLostFocus
        AddHandler txt_Sikyu03_07.Validated, AddressOf eveSikyuLostFocus
        AddHandler txt_Sikyu04_07.Validated, AddressOf eveSikyuLostFocus
        AddHandler txt_Sikyu05_07.Validated, AddressOf eveSikyuLostFocus
        ' This is the forty-second payment cell, matching the 6 × 7 KeyDown list. When both
        ' methods run once, each payment cell ends with exactly one KeyDown handler and one
        ' Validated handler.
        AddHandler txt_Sikyu06_07.Validated, AddressOf eveSikyuLostFocus

        ' All 49 deduction cells are listed here, matching the 49 KeyDown lines above. The blocks
        ' follow the same employee-column order.
        AddHandler txt_Koujyo01_01.Validated, AddressOf eveKoujyoLostFocus
        ' Employee 01, items 02 to 07. Unlike the payment list, this list keeps a blank line
        ' between employee blocks; that is layout only.
        AddHandler txt_Koujyo02_01.Validated, AddressOf eveKoujyoLostFocus
        AddHandler txt_Koujyo03_01.Validated, AddressOf eveKoujyoLostFocus
        AddHandler txt_Koujyo04_01.Validated, AddressOf eveKoujyoLostFocus
        AddHandler txt_Koujyo05_01.Validated, AddressOf eveKoujyoLostFocus
        AddHandler txt_Koujyo06_01.Validated, AddressOf eveKoujyoLostFocus
        AddHandler txt_Koujyo07_01.Validated, AddressOf eveKoujyoLostFocus

        ' Employee 02; 14 deduction cells are bound after this block.
        AddHandler txt_Koujyo01_02.Validated, AddressOf eveKoujyoLostFocus
        AddHandler txt_Koujyo02_02.Validated, AddressOf eveKoujyoLostFocus
        AddHandler txt_Koujyo03_02.Validated, AddressOf eveKoujyoLostFocus
        AddHandler txt_Koujyo04_02.Validated, AddressOf eveKoujyoLostFocus
        AddHandler txt_Koujyo05_02.Validated, AddressOf eveKoujyoLostFocus
        AddHandler txt_Koujyo06_02.Validated, AddressOf eveKoujyoLostFocus
        AddHandler txt_Koujyo07_02.Validated, AddressOf eveKoujyoLostFocus

        ' Employee 03; 21 deduction cells are bound after this block.
        AddHandler txt_Koujyo01_03.Validated, AddressOf eveKoujyoLostFocus
        AddHandler txt_Koujyo02_03.Validated, AddressOf eveKoujyoLostFocus
        AddHandler txt_Koujyo03_03.Validated, AddressOf eveKoujyoLostFocus
        AddHandler txt_Koujyo04_03.Validated, AddressOf eveKoujyoLostFocus
        AddHandler txt_Koujyo05_03.Validated, AddressOf eveKoujyoLostFocus
        AddHandler txt_Koujyo06_03.Validated, AddressOf eveKoujyoLostFocus
        AddHandler txt_Koujyo07_03.Validated, AddressOf eveKoujyoLostFocus

        ' Employee 04; 28 deduction cells are bound after this block.
        AddHandler txt_Koujyo01_04.Validated, AddressOf eveKoujyoLostFocus
        AddHandler txt_Koujyo02_04.Validated, AddressOf eveKoujyoLostFocus
        AddHandler txt_Koujyo03_04.Validated, AddressOf eveKoujyoLostFocus
        AddHandler txt_Koujyo04_04.Validated, AddressOf eveKoujyoLostFocus
        AddHandler txt_Koujyo05_04.Validated, AddressOf eveKoujyoLostFocus
        AddHandler txt_Koujyo06_04.Validated, AddressOf eveKoujyoLostFocus
        AddHandler txt_Koujyo07_04.Validated, AddressOf eveKoujyoLostFocus

        ' Employee 05; 35 deduction cells are bound after this block.
        AddHandler txt_Koujyo01_05.Validated, AddressOf eveKoujyoLostFocus
        AddHandler txt_Koujyo02_05.Validated, AddressOf eveKoujyoLostFocus
        AddHandler txt_Koujyo03_05.Validated, AddressOf eveKoujyoLostFocus
        AddHandler txt_Koujyo04_05.Validated, AddressOf eveKoujyoLostFocus
        AddHandler txt_Koujyo05_05.Validated, AddressOf eveKoujyoLostFocus
        AddHandler txt_Koujyo06_05.Validated, AddressOf eveKoujyoLostFocus
        AddHandler txt_Koujyo07_05.Validated, AddressOf eveKoujyoLostFocus

        ' Employee 06; 42 deduction cells are bound after this block.
        AddHandler txt_Koujyo01_06.Validated, AddressOf eveKoujyoLostFocus
        AddHandler txt_Koujyo02_06.Validated, AddressOf eveKoujyoLostFocus
        AddHandler txt_Koujyo03_06.Validated, AddressOf eveKoujyoLostFocus
        AddHandler txt_Koujyo04_06.Validated, AddressOf eveKoujyoLostFocus
        AddHandler txt_Koujyo05_06.Validated, AddressOf eveKoujyoLostFocus
        AddHandler txt_Koujyo06_06.Validated, AddressOf eveKoujyoLostFocus
        AddHandler txt_Koujyo07_06.Validated, AddressOf eveKoujyoLostFocus

        ' Employee 07, the final deduction block, bringing the count to 49.
        AddHandler txt_Koujyo01_07.Validated, AddressOf eveKoujyoLostFocus
        AddHandler txt_Koujyo02_07.Validated, AddressOf eveKoujyoLostFocus
        AddHandler txt_Koujyo03_07.Validated, AddressOf eveKoujyoLostFocus
        AddHandler txt_Koujyo04_07.Validated, AddressOf eveKoujyoLostFocus
        AddHandler txt_Koujyo05_07.Validated, AddressOf eveKoujyoLostFocus
        AddHandler txt_Koujyo06_07.Validated, AddressOf eveKoujyoLostFocus
        ' This is the last Validated binding. The method attaches 99 handlers: 1 for the date, 7
        ' for the combos, 42 payment cells and 49 deduction cells. Neither method calls the other,
        ' so both must run for a grid cell to get both key and leave handling.
        AddHandler txt_Koujyo07_07.Validated, AddressOf eveKoujyoLostFocus


    End Sub

#End Region

End Class
