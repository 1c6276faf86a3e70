@echo off
start http://www.calchome.example/simplex/bug.html
