' The tests share the program's default form instances, its settings and its current folder.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
