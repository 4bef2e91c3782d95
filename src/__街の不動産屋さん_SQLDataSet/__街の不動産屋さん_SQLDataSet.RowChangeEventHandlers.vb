Partial Public Class __街の不動産屋さん_SQLDataSet

    ''' <summary>
    ''' Each delegate in this class fixes the shape of one table's row-change notification: a Sub
    ''' taking the raising object as Object, then an argument type of its own. A method attached
    ''' with AddHandler or a Handles clause must accept those two types in that order. The trailing
    ''' underscore continues the attribute line, so the GeneratedCodeAttribute applies to the
    ''' delegate declared below it and names the tool and version recorded for it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GINKOURowChangeEventHandler(ByVal sender As Object, ByVal e As GINKOURowChangeEvent)
    
    ''' <summary>
    ''' The second parameter is PropertyExtractRowChangeEvent rather than a shared type. So a method
    ''' written for GINKOURowChangeEventHandler cannot be attached here as it stands, even though
    ''' both delegates have the same two-parameter shape.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PropertyExtractRowChangeEventHandler(ByVal sender As Object, ByVal e As PropertyExtractRowChangeEvent)
    
    ''' <summary>
    ''' Delegates are multicast. When several handlers are attached, invoking the delegate calls
    ''' them in the order they were added. An exception thrown by one handler returns to the raiser,
    ''' and the handlers after it do not run.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub QGINKOUコンボボックスRowChangeEventHandler(ByVal sender As Object, ByVal e As QGINKOUコンボボックスRowChangeEvent)
    
    ''' <summary>
    ''' This is a Sub delegate, so handlers return nothing to the raiser. A handler that needs to
    ''' report an outcome must do it through the event argument or through state it shares with the
    ''' raiser.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub QGINKOU件数RowChangeEventHandler(ByVal sender As Object, ByVal e As QGINKOU件数RowChangeEvent)
    
    ''' <summary>
    ''' The sender parameter is typed Object, so a handler that needs members of the raising object
    ''' must cast it first. TryCast gives Nothing when the object is of another type, while
    ''' DirectCast throws InvalidCastException.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub QSITENコンボボックスRowChangeEventHandler(ByVal sender As Object, ByVal e As QSITENコンボボックスRowChangeEvent)
    
    ''' <summary>
    ''' These delegates are nested inside the dataset class. Code outside the class names them with
    ''' the class prefix, for example __街の不動産屋さん_SQLDataSet.Qコンボ保険者RowChangeEventHandler.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Qコンボ保険者RowChangeEventHandler(ByVal sender As Object, ByVal e As Qコンボ保険者RowChangeEvent)
    
    ''' <summary>
    ''' RemoveHandler detaches a handler only when it is given a delegate equal to the one that was
    ''' added, meaning the same method on the same target. A lambda written out twice produces two
    ''' unequal delegates, so keep the instance you added if you will need to remove it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Qコンボ修理業者名RowChangeEventHandler(ByVal sender As Object, ByVal e As Qコンボ修理業者名RowChangeEvent)
    
    ''' <summary>
    ''' Qコンボ入居時費用１ through ４ each get their own handler type, and each is bound to its own event
    ''' argument type. One method therefore cannot be attached to all four unless it is adapted
    ''' separately for each.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Qコンボ入居時費用１RowChangeEventHandler(ByVal sender As Object, ByVal e As Qコンボ入居時費用１RowChangeEvent)
    
    ''' <summary>
    ''' Like its neighbour in the series, a handler of this type accepts only
    ''' Qコンボ入居時費用２RowChangeEvent as its second argument.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Qコンボ入居時費用２RowChangeEventHandler(ByVal sender As Object, ByVal e As Qコンボ入居時費用２RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Qコンボ入居時費用３RowChangeEventHandler(ByVal sender As Object, ByVal e As Qコンボ入居時費用３RowChangeEvent)
    
    ''' <summary>
    ''' This is the last of the four 入居時費用 handler types; the numbering uses full-width digits.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Qコンボ入居時費用４RowChangeEventHandler(ByVal sender As Object, ByVal e As Qコンボ入居時費用４RowChangeEvent)
    
    ''' <summary>
    ''' RaiseEvent does nothing when no handler is attached. Code that calls a field of one of these
    ''' delegate types directly must check it for Nothing first, because invoking Nothing throws
    ''' NullReferenceException.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Qコンボ入金科目RowChangeEventHandler(ByVal sender As Object, ByVal e As Qコンボ入金科目RowChangeEvent)
    
    ''' <summary>
    ''' The raiser keeps a reference to each attached delegate, and through it to the instance whose
    ''' method it calls. A subscriber that is never detached therefore stays reachable for as long
    ''' as the raiser does.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Qコンボ共同仲介者RowChangeEventHandler(ByVal sender As Object, ByVal e As Qコンボ共同仲介者RowChangeEvent)
    
    ''' <summary>
    ''' Both parameters are ByVal. If a handler assigns a new value to sender or e, only its own
    ''' copy changes; the raiser and any later handlers still receive what was passed originally.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Qコンボ取引銀行RowChangeEventHandler(ByVal sender As Object, ByVal e As Qコンボ取引銀行RowChangeEvent)
    
    ''' <summary>
    ''' Each delegate's name is its event argument type's name with Handler appended. Following that
    ''' pairing is the quickest way to find the argument type a handler must declare.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Qコンボ持参振込別RowChangeEventHandler(ByVal sender As Object, ByVal e As Qコンボ持参振込別RowChangeEvent)
    
    ''' <summary>
    ''' Invocation is synchronous on the raising thread. The raiser waits while every attached
    ''' handler runs, so slow work in a handler directly delays the code that raised the change.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Qコンボ支払費目RowChangeEventHandler(ByVal sender As Object, ByVal e As Qコンボ支払費目RowChangeEvent)
    
    ''' <summary>
    ''' A raiser that wants every handler to run even when one fails can loop over
    ''' GetInvocationList. It then invokes each entry inside its own Try block instead of invoking
    ''' the combined delegate once.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Qコンボ管理の委託先RowChangeEventHandler(ByVal sender As Object, ByVal e As Qコンボ管理の委託先RowChangeEvent)
    
    ''' <summary>
    ''' The 退去時費用 handler types mirror the 入居時費用 series: four separate types numbered １ to ４, each
    ''' tied to its own event argument type.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Qコンボ退去時費用１RowChangeEventHandler(ByVal sender As Object, ByVal e As Qコンボ退去時費用１RowChangeEvent)
    
    ''' <summary>
    ''' Delegates are immutable. Combining or removing handlers produces a new delegate instance, so
    ''' a delegate copied before an invocation is not affected by subscriptions that change during
    ''' that call.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Qコンボ退去時費用２RowChangeEventHandler(ByVal sender As Object, ByVal e As Qコンボ退去時費用２RowChangeEvent)
    
    ''' <summary>
    ''' A Shared method can be attached just like an instance method. The resulting delegate then
    ''' has no target object, so it does not keep any instance alive.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Qコンボ退去時費用３RowChangeEventHandler(ByVal sender As Object, ByVal e As Qコンボ退去時費用３RowChangeEvent)
    
    ''' <summary>
    ''' This closes the 退去時費用 series of four handler types.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Qコンボ退去時費用４RowChangeEventHandler(ByVal sender As Object, ByVal e As Qコンボ退去時費用４RowChangeEvent)
    
    ''' <summary>
    ''' The Global prefix makes System.CodeDom.Compiler resolve from the root namespace. A project
    ''' namespace or type that happens to be named System therefore cannot redirect the attribute to
    ''' something else.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Qコンボ顛末RowChangeEventHandler(ByVal sender As Object, ByVal e As Qコンボ顛末RowChangeEvent)
    
    ''' <summary>
    ''' Names here mix an ASCII digit, as in Q保証人2, with full-width digits, as in Q損害保険管理２. When
    ''' searching the code for a handler type, search for the name exactly as it is written.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q保証人2RowChangeEventHandler(ByVal sender As Object, ByVal e As Q保証人2RowChangeEvent)
    
    ''' <summary>
    ''' Two delegate types with identical parameter lists are still distinct types. An instance of
    ''' this delegate cannot be assigned to a variable of Q保証人件数RowChangeEventHandler; you must
    ''' create a new delegate from the same method.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q保証人コンボボックスRowChangeEventHandler(ByVal sender As Object, ByVal e As Q保証人コンボボックスRowChangeEvent)
    
    ''' <summary>
    ''' When a lambda is attached with AddHandler, its parameters take their types from this
    ''' delegate. In Sub(s, e), e is therefore typed Q保証人件数RowChangeEvent without being declared.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q保証人件数RowChangeEventHandler(ByVal sender As Object, ByVal e As Q保証人件数RowChangeEvent)
    
    ''' <summary>
    ''' Visual Basic's relaxed delegate conversion lets a method that declares no parameters at all
    ''' be attached with AddressOf. That method then receives neither the sender nor the event
    ''' argument.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q保証人抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As Q保証人抽出RowChangeEvent)
    
    ''' <summary>
    ''' A Handles clause works only on a field declared WithEvents. AddHandler attaches at run time
    ''' to any reference, including one obtained after the form or class has been built.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q保証人最終コードRowChangeEventHandler(ByVal sender As Object, ByVal e As Q保証人最終コードRowChangeEvent)
    
    ''' <summary>
    ''' An Async Sub handler returns to the raiser at its first Await. The raiser carries on before
    ''' the rest of the handler runs, and an exception raised after that point does not reach the
    ''' raiser's Try block.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q修理抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As Q修理抽出RowChangeEvent)
    
    ''' <summary>
    ''' Q借主2 is the ASCII-digit counterpart in naming style to Q保証人2. Its handler type is bound to
    ''' Q借主2RowChangeEvent only.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q借主2RowChangeEventHandler(ByVal sender As Object, ByVal e As Q借主2RowChangeEvent)
    
    ''' <summary>
    ''' When one handler method is attached to several sources of this type, it can check sender to
    ''' tell which raiser fired. Compare it by reference, because the declared type is only Object.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q借主コンボボックスRowChangeEventHandler(ByVal sender As Object, ByVal e As Q借主コンボボックスRowChangeEvent)
    
    ''' <summary>
    ''' Equality between two delegates of this type compares their target and method lists, and
    ''' RemoveHandler relies on that comparison to find the entry to take out.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q借主メールコンボRowChangeEventHandler(ByVal sender As Object, ByVal e As Q借主メールコンボRowChangeEvent)
    
    ''' <summary>
    ''' A handler attached twice is called twice per notification. RemoveHandler takes out one
    ''' occurrence at a time, starting from the most recently added.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q借主件数RowChangeEventHandler(ByVal sender As Object, ByVal e As Q借主件数RowChangeEvent)
    
    ''' <summary>
    ''' Q借主抽出 has a handler type of its own, separate from the other 借主 types, so a single method
    ''' cannot be attached across the 借主 group without declaring each signature.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q借主抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As Q借主抽出RowChangeEvent)
    
    ''' <summary>
    ''' The 最終コード handler types for 借主, 入居者, 保証人, 手紙文, 担当者, 物件 and 貸主 are independent. Each one
    ''' accepts only its own event argument type.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q借主最終コードRowChangeEventHandler(ByVal sender As Object, ByVal e As Q借主最終コードRowChangeEvent)
    
    ''' <summary>
    ''' Q入居者2 follows the same ASCII-digit naming as Q保証人2 and Q借主2.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q入居者2RowChangeEventHandler(ByVal sender As Object, ByVal e As Q入居者2RowChangeEvent)
    
    ''' <summary>
    ''' Handlers run in the order they were attached. When a handler depends on another having run
    ''' first, attach them in that order; the delegate provides no other way to set priority.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q入居者コンボボックスRowChangeEventHandler(ByVal sender As Object, ByVal e As Q入居者コンボボックスRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q入居者件数RowChangeEventHandler(ByVal sender As Object, ByVal e As Q入居者件数RowChangeEvent)
    
    ''' <summary>
    ''' Calling a delegate with Invoke and calling it directly by name do the same thing in Visual
    ''' Basic. Both are synchronous and both pass the arguments through unchanged.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q入居者抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As Q入居者抽出RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q入居者最終コードRowChangeEventHandler(ByVal sender As Object, ByVal e As Q入居者最終コードRowChangeEvent)
    
    ''' <summary>
    ''' The 市区町村 group has three handler types: コンボボックス, 抽出 and 検索コンボ. Each is tied to a different
    ''' event argument type.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q市区町村コンボボックスRowChangeEventHandler(ByVal sender As Object, ByVal e As Q市区町村コンボボックスRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q市区町村抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As Q市区町村抽出RowChangeEvent)
    
    ''' <summary>
    ''' Passing Nothing as sender is allowed by the Object parameter. A handler that casts sender
    ''' should be ready for Nothing if any raiser might supply it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q市区町村検索コンボRowChangeEventHandler(ByVal sender As Object, ByVal e As Q市区町村検索コンボRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q手紙文コンボボックスRowChangeEventHandler(ByVal sender As Object, ByVal e As Q手紙文コンボボックスRowChangeEvent)
    
    ''' <summary>
    ''' A handler that throws sends the exception back through the raiser's invocation. Code calling
    ''' into the raiser sees it as though the raiser itself had thrown.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q手紙文件数RowChangeEventHandler(ByVal sender As Object, ByVal e As Q手紙文件数RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q手紙文最終コードRowChangeEventHandler(ByVal sender As Object, ByVal e As Q手紙文最終コードRowChangeEvent)
    
    ''' <summary>
    ''' The 担当者 group contains the most handler types in this class: コンボボックス, 予定表, 件数, 履歴,
    ''' 履歴明細コード最終値, 抽出 and 最終コード.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q担当者コンボボックスRowChangeEventHandler(ByVal sender As Object, ByVal e As Q担当者コンボボックスRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q担当者予定表RowChangeEventHandler(ByVal sender As Object, ByVal e As Q担当者予定表RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q担当者件数RowChangeEventHandler(ByVal sender As Object, ByVal e As Q担当者件数RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q担当者履歴RowChangeEventHandler(ByVal sender As Object, ByVal e As Q担当者履歴RowChangeEvent)
    
    ''' <summary>
    ''' Q担当者履歴明細コード最終値 has its own handler type, distinct from Q担当者最終コードRowChangeEventHandler even
    ''' though the names overlap.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q担当者履歴明細コード最終値RowChangeEventHandler(ByVal sender As Object, ByVal e As Q担当者履歴明細コード最終値RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q担当者抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As Q担当者抽出RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q担当者最終コードRowChangeEventHandler(ByVal sender As Object, ByVal e As Q担当者最終コードRowChangeEvent)
    
    ''' <summary>
    ''' Q損害保険抽出 and the three Q損害保険管理 types are separate handler types. The 管理 variants are numbered
    ''' with full-width ２ and ３, and the first has no number.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q損害保険抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As Q損害保険抽出RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q損害保険管理RowChangeEventHandler(ByVal sender As Object, ByVal e As Q損害保険管理RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q損害保険管理２RowChangeEventHandler(ByVal sender As Object, ByVal e As Q損害保険管理２RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q損害保険管理３RowChangeEventHandler(ByVal sender As Object, ByVal e As Q損害保険管理３RowChangeEvent)
    
    ''' <summary>
    ''' Removing a handler that was never attached is not an error. RemoveHandler leaves the list
    ''' unchanged in that case.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q支店抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As Q支店抽出RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q支払RowChangeEventHandler(ByVal sender As Object, ByVal e As Q支払RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q支払抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As Q支払抽出RowChangeEvent)
    
    ''' <summary>
    ''' Q支払, Q支払抽出 and Q支払抽出物件 are three separate handler types. A method attached to one cannot be
    ''' reused on the others without a signature that matches each.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q支払抽出物件RowChangeEventHandler(ByVal sender As Object, ByVal e As Q支払抽出物件RowChangeEvent)
    
    ''' <summary>
    ''' Q更新管理1 uses an ASCII 1, while Q更新管理２ and Q更新管理３ use full-width digits; Q更新管理抽出 sits between
    ''' them.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q更新管理1RowChangeEventHandler(ByVal sender As Object, ByVal e As Q更新管理1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q更新管理抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As Q更新管理抽出RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q更新管理２RowChangeEventHandler(ByVal sender As Object, ByVal e As Q更新管理２RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q更新管理３RowChangeEventHandler(ByVal sender As Object, ByVal e As Q更新管理３RowChangeEvent)
    
    ''' <summary>
    ''' A delegate instance made with AddressOf on an instance method captures that instance when
    ''' the delegate is created. Later changes to the variable used in the AddressOf expression do
    ''' not retarget it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q構造コンボボックスRowChangeEventHandler(ByVal sender As Object, ByVal e As Q構造コンボボックスRowChangeEvent)
    
    ''' <summary>
    ''' Q物件 is the first of the largest group here, which spans from this line through Q物件２の２.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q物件RowChangeEventHandler(ByVal sender As Object, ByVal e As Q物件RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q物件グループコンボボックスRowChangeEventHandler(ByVal sender As Object, ByVal e As Q物件グループコンボボックスRowChangeEvent)
    
    ''' <summary>
    ''' Q物件グループコンボボックス and Q物件グループコンボボックス２ each have their own handler type and are not
    ''' interchangeable.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q物件グループコンボボックス２RowChangeEventHandler(ByVal sender As Object, ByVal e As Q物件グループコンボボックス２RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q物件コンボボックスRowChangeEventHandler(ByVal sender As Object, ByVal e As Q物件コンボボックスRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q物件サブRowChangeEventHandler(ByVal sender As Object, ByVal e As Q物件サブRowChangeEvent)
    
    ''' <summary>
    ''' Q物件ツリー's handler type takes Q物件ツリーRowChangeEvent as its second argument; no other argument
    ''' type fits it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q物件ツリーRowChangeEventHandler(ByVal sender As Object, ByVal e As Q物件ツリーRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q物件レポートRowChangeEventHandler(ByVal sender As Object, ByVal e As Q物件レポートRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q物件一覧表RowChangeEventHandler(ByVal sender As Object, ByVal e As Q物件一覧表RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q物件件数RowChangeEventHandler(ByVal sender As Object, ByVal e As Q物件件数RowChangeEvent)
    
    ''' <summary>
    ''' Q物件台帳抽出 and T物件台帳 have separate handler types. The argument types differ, so one handler
    ''' method cannot be attached to both as written.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q物件台帳抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As Q物件台帳抽出RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q物件抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As Q物件抽出RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q物件最終コードRowChangeEventHandler(ByVal sender As Object, ByVal e As Q物件最終コードRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q物件相殺抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As Q物件相殺抽出RowChangeEvent)
    
    ''' <summary>
    ''' Q物件賃料共益費駐車場代金合計 and its 抽出 counterpart below are paired by name but declared as two separate
    ''' delegate types.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q物件賃料共益費駐車場代金合計RowChangeEventHandler(ByVal sender As Object, ByVal e As Q物件賃料共益費駐車場代金合計RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q物件賃料共益費駐車場代金合計抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As Q物件賃料共益費駐車場代金合計抽出RowChangeEvent)
    
    ''' <summary>
    ''' The １の３, ２の１ and ２の２ handler types, with their 抽出 variants, form separate types. Each one
    ''' matches only its own event argument.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q物件１の３RowChangeEventHandler(ByVal sender As Object, ByVal e As Q物件１の３RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q物件１の３抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As Q物件１の３抽出RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q物件２の１RowChangeEventHandler(ByVal sender As Object, ByVal e As Q物件２の１RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q物件２の１抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As Q物件２の１抽出RowChangeEvent)
    
    ''' <summary>
    ''' Q物件２の２ has no 抽出 counterpart declared here, unlike １の３ and ２の１.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q物件２の２RowChangeEventHandler(ByVal sender As Object, ByVal e As Q物件２の２RowChangeEvent)
    
    ''' <summary>
    ''' Q社員予定表 and Q担当者予定表 are separate handler types, each bound to a different event argument
    ''' type.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q社員予定表RowChangeEventHandler(ByVal sender As Object, ByVal e As Q社員予定表RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q管理RowChangeEventHandler(ByVal sender As Object, ByVal e As Q管理RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q管理抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As Q管理抽出RowChangeEvent)
    
    ''' <summary>
    ''' Q設備レポート2 uses an ASCII digit and is declared before Q設備レポート, so the declaration order here
    ''' does not follow the numbering.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q設備レポート2RowChangeEventHandler(ByVal sender As Object, ByVal e As Q設備レポート2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q設備レポートRowChangeEventHandler(ByVal sender As Object, ByVal e As Q設備レポートRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q貸主2RowChangeEventHandler(ByVal sender As Object, ByVal e As Q貸主2RowChangeEvent)
    
    ''' <summary>
    ''' Handlers of any type in this class can be detached in a Dispose or FormClosed routine. That
    ''' stops the raiser from keeping the subscriber reachable after it is no longer in use.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q貸主コンボボックスRowChangeEventHandler(ByVal sender As Object, ByVal e As Q貸主コンボボックスRowChangeEvent)
    
    ''' <summary>
    ''' Q貸主ノード has a handler type of its own. It is not one of the コンボボックス or メールコンボ types in the 貸主
    ''' group.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q貸主ノードRowChangeEventHandler(ByVal sender As Object, ByVal e As Q貸主ノードRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q貸主メールコンボRowChangeEventHandler(ByVal sender As Object, ByVal e As Q貸主メールコンボRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q貸主件数RowChangeEventHandler(ByVal sender As Object, ByVal e As Q貸主件数RowChangeEvent)
    
    ''' <summary>
    ''' Between them the 貸主 group has seven handler types, from Q貸主2 through Q貸主最終コード, and each is
    ''' tied to its own event argument type.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q貸主抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As Q貸主抽出RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q貸主最終コードRowChangeEventHandler(ByVal sender As Object, ByVal e As Q貸主最終コードRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q通常の入金者コンボボックスRowChangeEventHandler(ByVal sender As Object, ByVal e As Q通常の入金者コンボボックスRowChangeEvent)
    
    ''' <summary>
    ''' Q部署 and T部署 have separate handler types, even though their names differ only in the leading
    ''' letter.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q部署RowChangeEventHandler(ByVal sender As Object, ByVal e As Q部署RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q都道府県コンボボックスRowChangeEventHandler(ByVal sender As Object, ByVal e As Q都道府県コンボボックスRowChangeEvent)
    
    ''' <summary>
    ''' Q都道府県コンボボックスその２ is separate from Q都道府県コンボボックス, and both are separate from T都道府県 declared
    ''' further down.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q都道府県コンボボックスその２RowChangeEventHandler(ByVal sender As Object, ByVal e As Q都道府県コンボボックスその２RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q鉄道コンボボックスRowChangeEventHandler(ByVal sender As Object, ByVal e As Q鉄道コンボボックスRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q間取りコンボボックスRowChangeEventHandler(ByVal sender As Object, ByVal e As Q間取りコンボボックスRowChangeEvent)
    
    ''' <summary>
    ''' Q駅名コンボボックス and Q駅名抽出 are two of the three 駅名 handler types; T駅名 is declared at the end of
    ''' the class.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q駅名コンボボックスRowChangeEventHandler(ByVal sender As Object, ByVal e As Q駅名コンボボックスRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q駅名抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As Q駅名抽出RowChangeEvent)
    
    ''' <summary>
    ''' SITEN and GINKOU are written in Latin capitals, as are the Q-prefixed types built from them.
    ''' Search for them exactly as spelled.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SITENRowChangeEventHandler(ByVal sender As Object, ByVal e As SITENRowChangeEvent)
    
    ''' <summary>
    ''' TenantCombo is one of the few English names in this class. Its handler type follows the same
    ''' two-parameter shape as every other type here.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TenantComboRowChangeEventHandler(ByVal sender As Object, ByVal e As TenantComboRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Tその他コンボRowChangeEventHandler(ByVal sender As Object, ByVal e As Tその他コンボRowChangeEvent)
    
    ''' <summary>
    ''' Tセキュリティ's handler type takes the same Object sender as the others. A handler needing the
    ''' raising object's members must cast sender before using it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TセキュリティRowChangeEventHandler(ByVal sender As Object, ByVal e As TセキュリティRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Tテーブル名RowChangeEventHandler(ByVal sender As Object, ByVal e As Tテーブル名RowChangeEvent)
    
    ''' <summary>
    ''' T予定表 is declared separately from Q社員予定表 and Q担当者予定表, so a handler on the table cannot be
    ''' attached to either of those without a matching signature.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T予定表RowChangeEventHandler(ByVal sender As Object, ByVal e As T予定表RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T会社情報RowChangeEventHandler(ByVal sender As Object, ByVal e As T会社情報RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T保証人RowChangeEventHandler(ByVal sender As Object, ByVal e As T保証人RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T修理RowChangeEventHandler(ByVal sender As Object, ByVal e As T修理RowChangeEvent)
    
    ''' <summary>
    ''' T借主 pairs by name with the Q借主 group. Its handler type accepts T借主RowChangeEvent only.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T借主RowChangeEventHandler(ByVal sender As Object, ByVal e As T借主RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T入居者RowChangeEventHandler(ByVal sender As Object, ByVal e As T入居者RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T市区町村RowChangeEventHandler(ByVal sender As Object, ByVal e As T市区町村RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T役職RowChangeEventHandler(ByVal sender As Object, ByVal e As T役職RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T手紙文RowChangeEventHandler(ByVal sender As Object, ByVal e As T手紙文RowChangeEvent)
    
    ''' <summary>
    ''' T抽出 has a handler type of its own; it is not shared with the many Q-prefixed 抽出 types above.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As T抽出RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T担当者RowChangeEventHandler(ByVal sender As Object, ByVal e As T担当者RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T担当者履歴RowChangeEventHandler(ByVal sender As Object, ByVal e As T担当者履歴RowChangeEvent)
    
    ''' <summary>
    ''' T損害保険's handler type is independent of the four Q損害保険 types declared earlier.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T損害保険RowChangeEventHandler(ByVal sender As Object, ByVal e As T損害保険RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T支払RowChangeEventHandler(ByVal sender As Object, ByVal e As T支払RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T構造RowChangeEventHandler(ByVal sender As Object, ByVal e As T構造RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T物件台帳RowChangeEventHandler(ByVal sender As Object, ByVal e As T物件台帳RowChangeEvent)
    
    ''' <summary>
    ''' T物件情報 and T物件台帳 are separate handler types, each tied to its own event argument type.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T物件情報RowChangeEventHandler(ByVal sender As Object, ByVal e As T物件情報RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T等級RowChangeEventHandler(ByVal sender As Object, ByVal e As T等級RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T管理RowChangeEventHandler(ByVal sender As Object, ByVal e As T管理RowChangeEvent)
    
    ''' <summary>
    ''' T設備項目's handler type is distinct from the Q設備レポート types. A method written for one cannot be
    ''' attached to the other as it stands.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T設備項目RowChangeEventHandler(ByVal sender As Object, ByVal e As T設備項目RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T貸主RowChangeEventHandler(ByVal sender As Object, ByVal e As T貸主RowChangeEvent)
    
    ''' <summary>
    ''' T賃貸履歴 and T担当者履歴 are separate handler types despite their shared 履歴 suffix.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T賃貸履歴RowChangeEventHandler(ByVal sender As Object, ByVal e As T賃貸履歴RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T通信文RowChangeEventHandler(ByVal sender As Object, ByVal e As T通信文RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T部署RowChangeEventHandler(ByVal sender As Object, ByVal e As T部署RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T都道府県RowChangeEventHandler(ByVal sender As Object, ByVal e As T都道府県RowChangeEvent)
    
    ''' <summary>
    ''' T鉄道 pairs by name with Q鉄道コンボボックス, but the two argument types differ, so their handlers are
    ''' not interchangeable.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T鉄道RowChangeEventHandler(ByVal sender As Object, ByVal e As T鉄道RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T間取りRowChangeEventHandler(ByVal sender As Object, ByVal e As T間取りRowChangeEvent)
    
    ''' <summary>
    ''' T駅名 is the last handler type in the class. Like every delegate above it, it is declared as a
    ''' Sub with a sender typed Object and an argument type of its own.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T駅名RowChangeEventHandler(ByVal sender As Object, ByVal e As T駅名RowChangeEvent)
    
End Class
