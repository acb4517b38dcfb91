<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MDIParent1
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDIParent1))
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Определение бимомента в балке по стандартным схемам", 5, 5)
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Характеристики параметрических сечений", 10, 10)
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Калькулятор окраски металлоконструкций", 22, 22)
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Перевод единиц измерения", 23, 23)
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ОБЩИЕ РАСЧЕТЫ", 0, 1, New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3, TreeNode4})
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Проверка прочности бистальной балки 2-го класса", 8, 8)
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Проверка прочности стенки подкрановой балки (7К и 8К)", 9, 9)
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Проверка общей устойчивости балки 1-го класса (симм. сечение)", 11, 11)
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Проверка общей устойчивости балки 2-го и 3-го классов", 12, 12)
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Проверка устойчивости стенки балки 1-го класса", 24, 24)
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Проверка устойчивости стенки балки 2-го и 3-го классов", 25, 25)
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Расчет ребер жесткости балки", 26, 26)
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Проверка устойчивости сжатого пояса балки", 27, 27)
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Подбор толщины опорной пластины")
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Изгибаемые элементы", 0, 1, New System.Windows.Forms.TreeNode() {TreeNode6, TreeNode7, TreeNode8, TreeNode9, TreeNode10, TreeNode11, TreeNode12, TreeNode13, TreeNode14})
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Проверка прочности сплошных сечений")
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Проверка устойчивости сплошных сечений")
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Расчет соединительных планок/решеток")
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Проверка прочности сквозных сечений")
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Проверка устойчивости сквозных сечений")
        Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Проверка устойчивости стенки")
        Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Проверка устойчивости пояса")
        Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Центрально-сжатые элементы", 0, 1, New System.Windows.Forms.TreeNode() {TreeNode16, TreeNode17, TreeNode18, TreeNode19, TreeNode20, TreeNode21, TreeNode22})
        Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Проверка прочности сплошных сечений")
        Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Проверка устойчивости сплошных сечений")
        Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Проверка устойчивости сквозных сечений")
        Dim TreeNode27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Проверка устойчивости стенки")
        Dim TreeNode28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Проверка устойчивости пояса")
        Dim TreeNode29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Внецентренно-сжатые элементы", New System.Windows.Forms.TreeNode() {TreeNode24, TreeNode25, TreeNode26, TreeNode27, TreeNode28})
        Dim TreeNode30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Расчетные длины элементов ферм")
        Dim TreeNode31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Расчетные длины пространственных решетчатых конструкций")
        Dim TreeNode32 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Расчетные длины колонн (стоек)")
        Dim TreeNode33 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Расчетные длины элементов", New System.Windows.Forms.TreeNode() {TreeNode30, TreeNode31, TreeNode32})
        Dim TreeNode34 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Расчет на прочность")
        Dim TreeNode35 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Расчет на устойчивость")
        Dim TreeNode36 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Листовые конструкции", New System.Windows.Forms.TreeNode() {TreeNode34, TreeNode35})
        Dim TreeNode37 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("СТАЛЬНЫЕ КОНСТРУКЦИИ", 14, 14, New System.Windows.Forms.TreeNode() {TreeNode15, TreeNode23, TreeNode29, TreeNode33, TreeNode36})
        Dim TreeNode38 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ЖЕЛЕЗОБЕТОННЫЕ КОНСТРУКЦИИ", 15, 15)
        Dim TreeNode39 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("АРХИТЕКТУРА", 16, 16)
        Dim TreeNode40 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ДЕРЕВЯННЫЕ КОНСТРУКЦИИ", 17, 17)
        Dim TreeNode41 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("КАМЕННЫЕ КОНСТРУКЦИИ", 18, 18)
        Dim TreeNode42 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("НАГРУЗКИ и ВОЗДЕЙСТВИЯ", 19, 19)
        Dim TreeNode43 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ОСНОВАНИЯ и ФУНДАМЕНТЫ", 20, 20)
        Dim TreeNode44 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("СПЕЦИАЛЬНЫЕ РАСЧЕТЫ", 21, 21)
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ПерезапускToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ЗакрытьВсеРасчетыToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ОбщиеРасчетыToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ОпределениеБимоментаВБалкеToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ХарактеристикиПараметрическихСеченийToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.КалькуляторОкраскиМеталлоконструкцийToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ПереводЕдиницИзмеренияToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.СТАЛЬНЫЕКОНСТРУКЦИИToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ИзгибаемыеЭлементыToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ПроверкаПрочностиБистальнойБалки2гоКлассаToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ПроверкаПрочностиСтенкиПодкрановойБалки7КИ8КToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ПроверкаОбщейУстойчивостиБалки1гоКлассаToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ПроверкаОбщейУстойчивостиБалки2гоИ3гоКлассовToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ПроверкаУстойчивостиСтенкиБалки1гоКлассаToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ПроверкаУстойчивостиСтенкиБалки2гоИ3гоКлассовToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.РасчетРеберЖесткостиБалкиToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ПроверкаУстойчивостиСжатогоПоясаБалкиToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ПроверитьОбновлениеToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.НаписатьПисьмоАвторуToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ВебстраницаToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.РрооToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.MenuStrip.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.MenuStrip.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.MenuStrip.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.ToolStripMenuItem1, Me.HelpMenu, Me.РрооToolStripMenuItem})
        Me.MenuStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(1168, 33)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ПерезапускToolStripMenuItem, Me.ToolStripSeparator3, Me.ЗакрытьВсеРасчетыToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileMenu.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Size = New System.Drawing.Size(48, 29)
        Me.FileMenu.Text = "Файл"
        '
        'ПерезапускToolStripMenuItem
        '
        Me.ПерезапускToolStripMenuItem.Image = My.Resources.Resource1.synchronized
        Me.ПерезапускToolStripMenuItem.Name = "ПерезапускToolStripMenuItem"
        Me.ПерезапускToolStripMenuItem.Size = New System.Drawing.Size(206, 38)
        Me.ПерезапускToolStripMenuItem.Text = "Перезапуск"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(203, 6)
        '
        'ЗакрытьВсеРасчетыToolStripMenuItem
        '
        Me.ЗакрытьВсеРасчетыToolStripMenuItem.Image = My.Resources.Resource1._32369
        Me.ЗакрытьВсеРасчетыToolStripMenuItem.Name = "ЗакрытьВсеРасчетыToolStripMenuItem"
        Me.ЗакрытьВсеРасчетыToolStripMenuItem.Size = New System.Drawing.Size(206, 38)
        Me.ЗакрытьВсеРасчетыToolStripMenuItem.Text = "Закрыть все расчеты"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = My.Resources.Resource1.X_Shape_Free_PNG_Image
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(206, 38)
        Me.ExitToolStripMenuItem.Text = "Выход"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ОбщиеРасчетыToolStripMenuItem, Me.СТАЛЬНЫЕКОНСТРУКЦИИToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(56, 29)
        Me.ToolStripMenuItem1.Text = "Расчет"
        '
        'ОбщиеРасчетыToolStripMenuItem
        '
        Me.ОбщиеРасчетыToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ОпределениеБимоментаВБалкеToolStripMenuItem, Me.ХарактеристикиПараметрическихСеченийToolStripMenuItem, Me.КалькуляторОкраскиМеталлоконструкцийToolStripMenuItem, Me.ПереводЕдиницИзмеренияToolStripMenuItem})
        Me.ОбщиеРасчетыToolStripMenuItem.Image = My.Resources.Resource1.opened_folder_512
        Me.ОбщиеРасчетыToolStripMenuItem.Name = "ОбщиеРасчетыToolStripMenuItem"
        Me.ОбщиеРасчетыToolStripMenuItem.Size = New System.Drawing.Size(241, 38)
        Me.ОбщиеРасчетыToolStripMenuItem.Text = "ОБЩИЕ РАСЧЕТЫ"
        '
        'ОпределениеБимоментаВБалкеToolStripMenuItem
        '
        Me.ОпределениеБимоментаВБалкеToolStripMenuItem.Image = My.Resources.Resource1._01_png
        Me.ОпределениеБимоментаВБалкеToolStripMenuItem.Name = "ОпределениеБимоментаВБалкеToolStripMenuItem"
        Me.ОпределениеБимоментаВБалкеToolStripMenuItem.Size = New System.Drawing.Size(329, 38)
        Me.ОпределениеБимоментаВБалкеToolStripMenuItem.Text = "Определение бимомента в балке"
        '
        'ХарактеристикиПараметрическихСеченийToolStripMenuItem
        '
        Me.ХарактеристикиПараметрическихСеченийToolStripMenuItem.Image = My.Resources.Resource1._006png_sh
        Me.ХарактеристикиПараметрическихСеченийToolStripMenuItem.Name = "ХарактеристикиПараметрическихСеченийToolStripMenuItem"
        Me.ХарактеристикиПараметрическихСеченийToolStripMenuItem.Size = New System.Drawing.Size(329, 38)
        Me.ХарактеристикиПараметрическихСеченийToolStripMenuItem.Text = "Характеристики параметрических сечений"
        '
        'КалькуляторОкраскиМеталлоконструкцийToolStripMenuItem
        '
        Me.КалькуляторОкраскиМеталлоконструкцийToolStripMenuItem.Image = My.Resources.Resource1.art3
        Me.КалькуляторОкраскиМеталлоконструкцийToolStripMenuItem.Name = "КалькуляторОкраскиМеталлоконструкцийToolStripMenuItem"
        Me.КалькуляторОкраскиМеталлоконструкцийToolStripMenuItem.Size = New System.Drawing.Size(329, 38)
        Me.КалькуляторОкраскиМеталлоконструкцийToolStripMenuItem.Text = "Калькулятор окраски металлоконструкций"
        '
        'ПереводЕдиницИзмеренияToolStripMenuItem
        '
        Me.ПереводЕдиницИзмеренияToolStripMenuItem.Image = My.Resources.Resource1.qg5yxslrel_3
        Me.ПереводЕдиницИзмеренияToolStripMenuItem.Name = "ПереводЕдиницИзмеренияToolStripMenuItem"
        Me.ПереводЕдиницИзмеренияToolStripMenuItem.Size = New System.Drawing.Size(329, 38)
        Me.ПереводЕдиницИзмеренияToolStripMenuItem.Text = "Перевод единиц измерения"
        '
        'СТАЛЬНЫЕКОНСТРУКЦИИToolStripMenuItem
        '
        Me.СТАЛЬНЫЕКОНСТРУКЦИИToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ИзгибаемыеЭлементыToolStripMenuItem1})
        Me.СТАЛЬНЫЕКОНСТРУКЦИИToolStripMenuItem.Image = My.Resources.Resource1.xbalkadvutar
        Me.СТАЛЬНЫЕКОНСТРУКЦИИToolStripMenuItem.Name = "СТАЛЬНЫЕКОНСТРУКЦИИToolStripMenuItem"
        Me.СТАЛЬНЫЕКОНСТРУКЦИИToolStripMenuItem.Size = New System.Drawing.Size(241, 38)
        Me.СТАЛЬНЫЕКОНСТРУКЦИИToolStripMenuItem.Text = "СТАЛЬНЫЕ КОНСТРУКЦИИ"
        '
        'ИзгибаемыеЭлементыToolStripMenuItem1
        '
        Me.ИзгибаемыеЭлементыToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ПроверкаПрочностиБистальнойБалки2гоКлассаToolStripMenuItem1, Me.ПроверкаПрочностиСтенкиПодкрановойБалки7КИ8КToolStripMenuItem1, Me.ПроверкаОбщейУстойчивостиБалки1гоКлассаToolStripMenuItem1, Me.ПроверкаОбщейУстойчивостиБалки2гоИ3гоКлассовToolStripMenuItem1, Me.ПроверкаУстойчивостиСтенкиБалки1гоКлассаToolStripMenuItem1, Me.ПроверкаУстойчивостиСтенкиБалки2гоИ3гоКлассовToolStripMenuItem, Me.РасчетРеберЖесткостиБалкиToolStripMenuItem, Me.ПроверкаУстойчивостиСжатогоПоясаБалкиToolStripMenuItem})
        Me.ИзгибаемыеЭлементыToolStripMenuItem1.Image = My.Resources.Resource1.opened_folder_512
        Me.ИзгибаемыеЭлементыToolStripMenuItem1.Name = "ИзгибаемыеЭлементыToolStripMenuItem1"
        Me.ИзгибаемыеЭлементыToolStripMenuItem1.Size = New System.Drawing.Size(217, 38)
        Me.ИзгибаемыеЭлементыToolStripMenuItem1.Text = "Изгибаемые элементы"
        '
        'ПроверкаПрочностиБистальнойБалки2гоКлассаToolStripMenuItem1
        '
        Me.ПроверкаПрочностиБистальнойБалки2гоКлассаToolStripMenuItem1.Image = My.Resources.Resource1._004_22
        Me.ПроверкаПрочностиБистальнойБалки2гоКлассаToolStripMenuItem1.Name = "ПроверкаПрочностиБистальнойБалки2гоКлассаToolStripMenuItem1"
        Me.ПроверкаПрочностиБистальнойБалки2гоКлассаToolStripMenuItem1.Size = New System.Drawing.Size(409, 38)
        Me.ПроверкаПрочностиБистальнойБалки2гоКлассаToolStripMenuItem1.Text = "Проверка прочности бистальной балки 2-го класса"
        '
        'ПроверкаПрочностиСтенкиПодкрановойБалки7КИ8КToolStripMenuItem1
        '
        Me.ПроверкаПрочностиСтенкиПодкрановойБалки7КИ8КToolStripMenuItem1.Image = My.Resources.Resource1._05_2
        Me.ПроверкаПрочностиСтенкиПодкрановойБалки7КИ8КToolStripMenuItem1.Name = "ПроверкаПрочностиСтенкиПодкрановойБалки7КИ8КToolStripMenuItem1"
        Me.ПроверкаПрочностиСтенкиПодкрановойБалки7КИ8КToolStripMenuItem1.Size = New System.Drawing.Size(409, 38)
        Me.ПроверкаПрочностиСтенкиПодкрановойБалки7КИ8КToolStripMenuItem1.Text = "Проверка прочности стенки подкрановой балки (7К и 8К)"
        '
        'ПроверкаОбщейУстойчивостиБалки1гоКлассаToolStripMenuItem1
        '
        Me.ПроверкаОбщейУстойчивостиБалки1гоКлассаToolStripMenuItem1.Image = My.Resources.Resource1._006_1
        Me.ПроверкаОбщейУстойчивостиБалки1гоКлассаToolStripMenuItem1.Name = "ПроверкаОбщейУстойчивостиБалки1гоКлассаToolStripMenuItem1"
        Me.ПроверкаОбщейУстойчивостиБалки1гоКлассаToolStripMenuItem1.Size = New System.Drawing.Size(409, 38)
        Me.ПроверкаОбщейУстойчивостиБалки1гоКлассаToolStripMenuItem1.Text = "Проверка общей устойчивости балки 1-го класса"
        '
        'ПроверкаОбщейУстойчивостиБалки2гоИ3гоКлассовToolStripMenuItem1
        '
        Me.ПроверкаОбщейУстойчивостиБалки2гоИ3гоКлассовToolStripMenuItem1.Image = My.Resources.Resource1._007_1
        Me.ПроверкаОбщейУстойчивостиБалки2гоИ3гоКлассовToolStripMenuItem1.Name = "ПроверкаОбщейУстойчивостиБалки2гоИ3гоКлассовToolStripMenuItem1"
        Me.ПроверкаОбщейУстойчивостиБалки2гоИ3гоКлассовToolStripMenuItem1.Size = New System.Drawing.Size(409, 38)
        Me.ПроверкаОбщейУстойчивостиБалки2гоИ3гоКлассовToolStripMenuItem1.Text = "Проверка общей устойчивости балки 2-го и 3-го классов"
        '
        'ПроверкаУстойчивостиСтенкиБалки1гоКлассаToolStripMenuItem1
        '
        Me.ПроверкаУстойчивостиСтенкиБалки1гоКлассаToolStripMenuItem1.Image = My.Resources.Resource1._008_2
        Me.ПроверкаУстойчивостиСтенкиБалки1гоКлассаToolStripMenuItem1.Name = "ПроверкаУстойчивостиСтенкиБалки1гоКлассаToolStripMenuItem1"
        Me.ПроверкаУстойчивостиСтенкиБалки1гоКлассаToolStripMenuItem1.Size = New System.Drawing.Size(409, 38)
        Me.ПроверкаУстойчивостиСтенкиБалки1гоКлассаToolStripMenuItem1.Text = "Проверка устойчивости стенки балки 1-го класса"
        '
        'ПроверкаУстойчивостиСтенкиБалки2гоИ3гоКлассовToolStripMenuItem
        '
        Me.ПроверкаУстойчивостиСтенкиБалки2гоИ3гоКлассовToolStripMenuItem.Image = My.Resources.Resource1._009_2
        Me.ПроверкаУстойчивостиСтенкиБалки2гоИ3гоКлассовToolStripMenuItem.Name = "ПроверкаУстойчивостиСтенкиБалки2гоИ3гоКлассовToolStripMenuItem"
        Me.ПроверкаУстойчивостиСтенкиБалки2гоИ3гоКлассовToolStripMenuItem.Size = New System.Drawing.Size(409, 38)
        Me.ПроверкаУстойчивостиСтенкиБалки2гоИ3гоКлассовToolStripMenuItem.Text = "Проверка устойчивости стенки балки 2-го и 3-го классов"
        '
        'РасчетРеберЖесткостиБалкиToolStripMenuItem
        '
        Me.РасчетРеберЖесткостиБалкиToolStripMenuItem.Image = My.Resources.Resource1._010_2
        Me.РасчетРеберЖесткостиБалкиToolStripMenuItem.Name = "РасчетРеберЖесткостиБалкиToolStripMenuItem"
        Me.РасчетРеберЖесткостиБалкиToolStripMenuItem.Size = New System.Drawing.Size(409, 38)
        Me.РасчетРеберЖесткостиБалкиToolStripMenuItem.Text = "Расчет ребер жесткости балки"
        '
        'ПроверкаУстойчивостиСжатогоПоясаБалкиToolStripMenuItem
        '
        Me.ПроверкаУстойчивостиСжатогоПоясаБалкиToolStripMenuItem.Image = My.Resources.Resource1._011_2
        Me.ПроверкаУстойчивостиСжатогоПоясаБалкиToolStripMenuItem.Name = "ПроверкаУстойчивостиСжатогоПоясаБалкиToolStripMenuItem"
        Me.ПроверкаУстойчивостиСжатогоПоясаБалкиToolStripMenuItem.Size = New System.Drawing.Size(409, 38)
        Me.ПроверкаУстойчивостиСжатогоПоясаБалкиToolStripMenuItem.Text = "Проверка устойчивости сжатого пояса балки"
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ПроверитьОбновлениеToolStripMenuItem, Me.ToolStripSeparator1, Me.НаписатьПисьмоАвторуToolStripMenuItem, Me.ВебстраницаToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Size = New System.Drawing.Size(65, 29)
        Me.HelpMenu.Text = "Справка"
        '
        'ПроверитьОбновлениеToolStripMenuItem
        '
        Me.ПроверитьОбновлениеToolStripMenuItem.Image = My.Resources.Resource1.cloud_computing
        Me.ПроверитьОбновлениеToolStripMenuItem.Name = "ПроверитьОбновлениеToolStripMenuItem"
        Me.ПроверитьОбновлениеToolStripMenuItem.Size = New System.Drawing.Size(263, 38)
        Me.ПроверитьОбновлениеToolStripMenuItem.Text = "Автоматическое обновление ..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(260, 6)
        '
        'НаписатьПисьмоАвторуToolStripMenuItem
        '
        Me.НаписатьПисьмоАвторуToolStripMenuItem.Image = My.Resources.Resource1.email_icon
        Me.НаписатьПисьмоАвторуToolStripMenuItem.Name = "НаписатьПисьмоАвторуToolStripMenuItem"
        Me.НаписатьПисьмоАвторуToolStripMenuItem.Size = New System.Drawing.Size(263, 38)
        Me.НаписатьПисьмоАвторуToolStripMenuItem.Text = "Написать письмо автору"
        '
        'ВебстраницаToolStripMenuItem
        '
        Me.ВебстраницаToolStripMenuItem.Image = My.Resources.Resource1.ie_logo_PNG7
        Me.ВебстраницаToolStripMenuItem.Name = "ВебстраницаToolStripMenuItem"
        Me.ВебстраницаToolStripMenuItem.Size = New System.Drawing.Size(263, 38)
        Me.ВебстраницаToolStripMenuItem.Text = "Веб-страница ..."
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Image = My.Resources.Resource1.znak_vop
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(263, 38)
        Me.AboutToolStripMenuItem.Text = "О программе ..."
        '
        'РрооToolStripMenuItem
        '
        Me.РрооToolStripMenuItem.BackColor = System.Drawing.Color.Lime
        Me.РрооToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.РрооToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.РрооToolStripMenuItem.Name = "РрооToolStripMenuItem"
        Me.РрооToolStripMenuItem.Size = New System.Drawing.Size(166, 29)
        Me.РрооToolStripMenuItem.Text = "ИНФОРМАЦИЯ"
        '
        'ToolTip
        '
        Me.ToolTip.AutoPopDelay = 0
        Me.ToolTip.InitialDelay = 10
        Me.ToolTip.ReshowDelay = 100
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "folder-512.png")
        Me.ImageList1.Images.SetKeyName(1, "opened_folder-512.png")
        Me.ImageList1.Images.SetKeyName(2, "00.png")
        Me.ImageList1.Images.SetKeyName(3, "arrow_leftright.png")
        Me.ImageList1.Images.SetKeyName(4, "arrow_leftright2.png")
        Me.ImageList1.Images.SetKeyName(5, "01-png.png")
        Me.ImageList1.Images.SetKeyName(6, "002-2.png")
        Me.ImageList1.Images.SetKeyName(7, "003-2.png")
        Me.ImageList1.Images.SetKeyName(8, "004-2.png")
        Me.ImageList1.Images.SetKeyName(9, "05.png")
        Me.ImageList1.Images.SetKeyName(10, "006png.png")
        Me.ImageList1.Images.SetKeyName(11, "006.png")
        Me.ImageList1.Images.SetKeyName(12, "007.png")
        Me.ImageList1.Images.SetKeyName(13, "008.png")
        Me.ImageList1.Images.SetKeyName(14, "xbalkadvutar.png")
        Me.ImageList1.Images.SetKeyName(15, "jbk.png")
        Me.ImageList1.Images.SetKeyName(16, "14382734.png")
        Me.ImageList1.Images.SetKeyName(17, "tree-rings-min.png")
        Me.ImageList1.Images.SetKeyName(18, "bav-kladka_rif_s_peskom_1_nf.png")
        Me.ImageList1.Images.SetKeyName(19, "windy_weather1600.png")
        Me.ImageList1.Images.SetKeyName(20, "22-1.png")
        Me.ImageList1.Images.SetKeyName(21, "sgfr-icon.png")
        Me.ImageList1.Images.SetKeyName(22, "art1.png")
        Me.ImageList1.Images.SetKeyName(23, "qg5yxslrel-1.png")
        Me.ImageList1.Images.SetKeyName(24, "008-1.png")
        Me.ImageList1.Images.SetKeyName(25, "009-1.png")
        Me.ImageList1.Images.SetKeyName(26, "010-1.png")
        Me.ImageList1.Images.SetKeyName(27, "011.png")
        '
        'TreeView1
        '
        Me.TreeView1.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.TreeView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TreeView1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TreeView1.FullRowSelect = True
        Me.TreeView1.HotTracking = True
        Me.TreeView1.ImageIndex = 0
        Me.TreeView1.ImageList = Me.ImageList1
        Me.TreeView1.Indent = 35
        Me.TreeView1.ItemHeight = 48
        Me.TreeView1.LineColor = System.Drawing.Color.Silver
        Me.TreeView1.Location = New System.Drawing.Point(0, 0)
        Me.TreeView1.Name = "TreeView1"
        TreeNode1.ImageIndex = 5
        TreeNode1.Name = "Узел5"
        TreeNode1.SelectedImageIndex = 5
        TreeNode1.Text = "Определение бимомента в балке по стандартным схемам"
        TreeNode2.ImageIndex = 10
        TreeNode2.Name = "Узел14"
        TreeNode2.SelectedImageIndex = 10
        TreeNode2.Text = "Характеристики параметрических сечений"
        TreeNode3.ImageIndex = 22
        TreeNode3.Name = "Узел16"
        TreeNode3.SelectedImageIndex = 22
        TreeNode3.Text = "Калькулятор окраски металлоконструкций"
        TreeNode4.ImageIndex = 23
        TreeNode4.Name = "Узел17"
        TreeNode4.SelectedImageIndex = 23
        TreeNode4.Text = "Перевод единиц измерения"
        TreeNode5.ImageIndex = 0
        TreeNode5.Name = "Узел4"
        TreeNode5.SelectedImageIndex = 1
        TreeNode5.Text = "ОБЩИЕ РАСЧЕТЫ"
        TreeNode6.ImageIndex = 8
        TreeNode6.Name = "Узел8"
        TreeNode6.SelectedImageIndex = 8
        TreeNode6.Text = "Проверка прочности бистальной балки 2-го класса"
        TreeNode7.ImageIndex = 9
        TreeNode7.Name = "Узел6"
        TreeNode7.SelectedImageIndex = 9
        TreeNode7.Text = "Проверка прочности стенки подкрановой балки (7К и 8К)"
        TreeNode8.ImageIndex = 11
        TreeNode8.Name = "Узел7"
        TreeNode8.SelectedImageIndex = 11
        TreeNode8.Text = "Проверка общей устойчивости балки 1-го класса (симм. сечение)"
        TreeNode9.ImageIndex = 12
        TreeNode9.Name = "Узел15"
        TreeNode9.SelectedImageIndex = 12
        TreeNode9.Text = "Проверка общей устойчивости балки 2-го и 3-го классов"
        TreeNode10.ImageIndex = 24
        TreeNode10.Name = "Узел9"
        TreeNode10.SelectedImageIndex = 24
        TreeNode10.Text = "Проверка устойчивости стенки балки 1-го класса"
        TreeNode11.ImageIndex = 25
        TreeNode11.Name = "Узел10"
        TreeNode11.SelectedImageIndex = 25
        TreeNode11.Text = "Проверка устойчивости стенки балки 2-го и 3-го классов"
        TreeNode12.ImageIndex = 26
        TreeNode12.Name = "Узел27"
        TreeNode12.SelectedImageIndex = 26
        TreeNode12.Text = "Расчет ребер жесткости балки"
        TreeNode13.ImageIndex = 27
        TreeNode13.Name = "Узел11"
        TreeNode13.SelectedImageIndex = 27
        TreeNode13.Text = "Проверка устойчивости сжатого пояса балки"
        TreeNode14.Name = "Узел12"
        TreeNode14.Text = "Подбор толщины опорной пластины"
        TreeNode15.ImageIndex = 0
        TreeNode15.Name = "Узел0"
        TreeNode15.SelectedImageIndex = 1
        TreeNode15.Text = "Изгибаемые элементы"
        TreeNode16.Name = "Узел20"
        TreeNode16.Text = "Проверка прочности сплошных сечений"
        TreeNode17.Name = "Узел21"
        TreeNode17.Text = "Проверка устойчивости сплошных сечений"
        TreeNode18.Name = "Узел22"
        TreeNode18.Text = "Расчет соединительных планок/решеток"
        TreeNode19.Name = "Узел23"
        TreeNode19.Text = "Проверка прочности сквозных сечений"
        TreeNode20.Name = "Узел24"
        TreeNode20.Text = "Проверка устойчивости сквозных сечений"
        TreeNode21.Name = "Узел25"
        TreeNode21.Text = "Проверка устойчивости стенки"
        TreeNode22.Name = "Узел26"
        TreeNode22.Text = "Проверка устойчивости пояса"
        TreeNode23.ImageIndex = 0
        TreeNode23.Name = "Узел13"
        TreeNode23.SelectedImageIndex = 1
        TreeNode23.Text = "Центрально-сжатые элементы"
        TreeNode24.Name = "Узел31"
        TreeNode24.Text = "Проверка прочности сплошных сечений"
        TreeNode25.Name = "Узел32"
        TreeNode25.Text = "Проверка устойчивости сплошных сечений"
        TreeNode26.Name = "Узел33"
        TreeNode26.Text = "Проверка устойчивости сквозных сечений"
        TreeNode27.Name = "Узел35"
        TreeNode27.Text = "Проверка устойчивости стенки"
        TreeNode28.Name = "Узел36"
        TreeNode28.Text = "Проверка устойчивости пояса"
        TreeNode29.Name = "Узел30"
        TreeNode29.Text = "Внецентренно-сжатые элементы"
        TreeNode30.Name = "Узел38"
        TreeNode30.Text = "Расчетные длины элементов ферм"
        TreeNode31.Name = "Узел39"
        TreeNode31.Text = "Расчетные длины пространственных решетчатых конструкций"
        TreeNode32.Name = "Узел40"
        TreeNode32.Text = "Расчетные длины колонн (стоек)"
        TreeNode33.Name = "Узел37"
        TreeNode33.Text = "Расчетные длины элементов"
        TreeNode34.Name = "Узел42"
        TreeNode34.Text = "Расчет на прочность"
        TreeNode35.Name = "Узел43"
        TreeNode35.Text = "Расчет на устойчивость"
        TreeNode36.Name = "Узел41"
        TreeNode36.Text = "Листовые конструкции"
        TreeNode37.ImageIndex = 14
        TreeNode37.Name = "МК"
        TreeNode37.SelectedImageIndex = 14
        TreeNode37.Text = "СТАЛЬНЫЕ КОНСТРУКЦИИ"
        TreeNode38.ImageIndex = 15
        TreeNode38.Name = "ЖБК"
        TreeNode38.SelectedImageIndex = 15
        TreeNode38.Text = "ЖЕЛЕЗОБЕТОННЫЕ КОНСТРУКЦИИ"
        TreeNode39.ImageIndex = 16
        TreeNode39.Name = "АР"
        TreeNode39.SelectedImageIndex = 16
        TreeNode39.Text = "АРХИТЕКТУРА"
        TreeNode40.ImageIndex = 17
        TreeNode40.Name = "ДК"
        TreeNode40.SelectedImageIndex = 17
        TreeNode40.Text = "ДЕРЕВЯННЫЕ КОНСТРУКЦИИ"
        TreeNode41.ImageIndex = 18
        TreeNode41.Name = "КК"
        TreeNode41.SelectedImageIndex = 18
        TreeNode41.Text = "КАМЕННЫЕ КОНСТРУКЦИИ"
        TreeNode42.ImageIndex = 19
        TreeNode42.Name = "НВ"
        TreeNode42.SelectedImageIndex = 19
        TreeNode42.Text = "НАГРУЗКИ и ВОЗДЕЙСТВИЯ"
        TreeNode43.ImageIndex = 20
        TreeNode43.Name = "ОФ"
        TreeNode43.SelectedImageIndex = 20
        TreeNode43.Text = "ОСНОВАНИЯ и ФУНДАМЕНТЫ"
        TreeNode44.ImageIndex = 21
        TreeNode44.Name = "ОР"
        TreeNode44.SelectedImageIndex = 21
        TreeNode44.Text = "СПЕЦИАЛЬНЫЕ РАСЧЕТЫ"
        Me.TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode5, TreeNode37, TreeNode38, TreeNode39, TreeNode40, TreeNode41, TreeNode42, TreeNode43, TreeNode44})
        Me.TreeView1.SelectedImageIndex = 0
        Me.TreeView1.Size = New System.Drawing.Size(550, 615)
        Me.TreeView1.TabIndex = 7
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ImageIndex = 3
        Me.Button1.ImageList = Me.ImageList1
        Me.Button1.Location = New System.Drawing.Point(496, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(37, 60)
        Me.Button1.TabIndex = 8
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.TreeView1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 33)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(550, 615)
        Me.Panel1.TabIndex = 10
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Файл расчета ProjectSteel|*.prs"
        '
        'MDIParent1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1168, 648)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "MDIParent1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ProjectSteel"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ОбщиеРасчетыToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ОпределениеБимоментаВБалкеToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ПерезапускToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ВебстраницаToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ХарактеристикиПараметрическихСеченийToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ПроверитьОбновлениеToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents НаписатьПисьмоАвторуToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents СТАЛЬНЫЕКОНСТРУКЦИИToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ИзгибаемыеЭлементыToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ПроверкаПрочностиБистальнойБалки2гоКлассаToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ПроверкаПрочностиСтенкиПодкрановойБалки7КИ8КToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ПроверкаОбщейУстойчивостиБалки1гоКлассаToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ПроверкаОбщейУстойчивостиБалки2гоИ3гоКлассовToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ПроверкаУстойчивостиСтенкиБалки1гоКлассаToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents КалькуляторОкраскиМеталлоконструкцийToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ЗакрытьВсеРасчетыToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ПереводЕдиницИзмеренияToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ПроверкаУстойчивостиСтенкиБалки2гоИ3гоКлассовToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents РасчетРеберЖесткостиБалкиToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ПроверкаУстойчивостиСжатогоПоясаБалкиToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents РрооToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
