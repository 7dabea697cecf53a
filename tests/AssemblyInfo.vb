' The tests share one display and the program's forms; they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
