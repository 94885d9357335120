' The tests drive one instance of the program's main window, so they run one after the other.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
