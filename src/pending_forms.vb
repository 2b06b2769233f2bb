' Temporary: each missing form that other files name, with only the members its callers use, so that
' the whole program compiles. Each form moves out of this file into a real form; then this file goes.

