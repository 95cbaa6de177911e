' The program keeps its state in shared modules and drives one set of forms: one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
