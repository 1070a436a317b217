@echo off
start "" "%windir%\sysnative\osk.exe"
