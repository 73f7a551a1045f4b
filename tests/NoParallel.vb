' The tests share the program's globals (GlobalV paths), so no two of them may run at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
