' The program keeps its state in shared modules and shows modal forms: tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
