' The tests share the program's globals, so they must not run in parallel.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
