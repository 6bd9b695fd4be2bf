' libgdiplus lays text out with pango, which is not safe across threads: one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
