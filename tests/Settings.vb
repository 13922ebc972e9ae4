' The tests share the program's module state and its forms, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
